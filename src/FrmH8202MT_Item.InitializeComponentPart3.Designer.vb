Partial Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtData23.NnsErrValue = False
        Me.txtData23.NnsExitCheck = True
        Me.txtData23.NnsFormat = "0"
        Me.txtData23.NnsMaxByte = 3
        Me.txtData23.NnsMaxValue = CType(999, Long)
        Me.txtData23.NnsMinValue = CType(0, Long)
        Me.txtData23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData23.NnsMsg = ""
        Me.txtData23.NnsNextFocus = True
        Me.txtData23.NnsOnlyChar = ""
        Me.txtData23.NnsSelAll = True
        Me.txtData23.Nnsﾏｲﾅｽ = False
        Me.txtData23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData23.Size = New System.Drawing.Size(40, 20)
        Me.txtData23.TabIndex = 22
        Me.txtData23.Text = "1"
        '
        'lblData22
        '
        Me.lblData22.BackColor = System.Drawing.Color.Thistle
        Me.lblData22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData22.Location = New System.Drawing.Point(44, 245)
        Me.lblData22.Name = "lblData22"
        Me.lblData22.Size = New System.Drawing.Size(40, 25)
        Me.lblData22.TabIndex = 81
        Me.lblData22.Text = "1"
        Me.lblData22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData22
        '
        Me.txtData22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData22.Location = New System.Drawing.Point(44, 270)
        Me.txtData22.MaxLength = 3
        Me.txtData22.Name = "txtData22"
        Me.txtData22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData22.NnsDecimal = CType(0, Short)
        Me.txtData22.NnsDefault = "0"
        Me.txtData22.NnsErrValue = False
        Me.txtData22.NnsExitCheck = True
        Me.txtData22.NnsFormat = "0"
        Me.txtData22.NnsMaxByte = 3
        Me.txtData22.NnsMaxValue = CType(999, Long)
        Me.txtData22.NnsMinValue = CType(0, Long)
        Me.txtData22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData22.NnsMsg = ""
        Me.txtData22.NnsNextFocus = True
        Me.txtData22.NnsOnlyChar = ""
        Me.txtData22.NnsSelAll = True
        Me.txtData22.Nnsﾏｲﾅｽ = False
        Me.txtData22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData22.Size = New System.Drawing.Size(40, 20)
        Me.txtData22.TabIndex = 21
        Me.txtData22.Text = "1"
        '
        'lblData21
        '
        Me.lblData21.BackColor = System.Drawing.Color.Thistle
        Me.lblData21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData21.Location = New System.Drawing.Point(4, 245)
        Me.lblData21.Name = "lblData21"
        Me.lblData21.Size = New System.Drawing.Size(40, 25)
        Me.lblData21.TabIndex = 79
        Me.lblData21.Text = "1"
        Me.lblData21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData21
        '
        Me.txtData21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData21.Location = New System.Drawing.Point(4, 270)
        Me.txtData21.MaxLength = 3
        Me.txtData21.Name = "txtData21"
        Me.txtData21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData21.NnsDecimal = CType(0, Short)
        Me.txtData21.NnsDefault = "0"
        Me.txtData21.NnsErrValue = False
        Me.txtData21.NnsExitCheck = True
        Me.txtData21.NnsFormat = "0"
        Me.txtData21.NnsMaxByte = 3
        Me.txtData21.NnsMaxValue = CType(999, Long)
        Me.txtData21.NnsMinValue = CType(0, Long)
        Me.txtData21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData21.NnsMsg = ""
        Me.txtData21.NnsNextFocus = True
        Me.txtData21.NnsOnlyChar = ""
        Me.txtData21.NnsSelAll = True
        Me.txtData21.Nnsﾏｲﾅｽ = False
        Me.txtData21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData21.Size = New System.Drawing.Size(40, 20)
        Me.txtData21.TabIndex = 20
        Me.txtData21.Text = "1"
        '
        'lblData30
        '
        Me.lblData30.BackColor = System.Drawing.Color.Thistle
        Me.lblData30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData30.Location = New System.Drawing.Point(362, 245)
        Me.lblData30.Name = "lblData30"
        Me.lblData30.Size = New System.Drawing.Size(40, 25)
        Me.lblData30.TabIndex = 77
        Me.lblData30.Text = "1"
        Me.lblData30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData30
        '
        Me.txtData30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData30.Location = New System.Drawing.Point(362, 270)
        Me.txtData30.MaxLength = 3
        Me.txtData30.Name = "txtData30"
        Me.txtData30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData30.NnsDecimal = CType(0, Short)
        Me.txtData30.NnsDefault = "0"
        Me.txtData30.NnsErrValue = False
        Me.txtData30.NnsExitCheck = True
        Me.txtData30.NnsFormat = "0"
        Me.txtData30.NnsMaxByte = 3
        Me.txtData30.NnsMaxValue = CType(999, Long)
        Me.txtData30.NnsMinValue = CType(0, Long)
        Me.txtData30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData30.NnsMsg = ""
        Me.txtData30.NnsNextFocus = True
        Me.txtData30.NnsOnlyChar = ""
        Me.txtData30.NnsSelAll = True
        Me.txtData30.Nnsﾏｲﾅｽ = False
        Me.txtData30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData30.Size = New System.Drawing.Size(40, 20)
        Me.txtData30.TabIndex = 29
        Me.txtData30.Text = "1"
        '
        'lblData29
        '
        Me.lblData29.BackColor = System.Drawing.Color.Thistle
        Me.lblData29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData29.Location = New System.Drawing.Point(322, 245)
        Me.lblData29.Name = "lblData29"
        Me.lblData29.Size = New System.Drawing.Size(40, 25)
        Me.lblData29.TabIndex = 75
        Me.lblData29.Text = "1"
        Me.lblData29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData29
        '
        Me.txtData29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData29.Location = New System.Drawing.Point(322, 270)
        Me.txtData29.MaxLength = 3
        Me.txtData29.Name = "txtData29"
        Me.txtData29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData29.NnsDecimal = CType(0, Short)
        Me.txtData29.NnsDefault = "0"
        Me.txtData29.NnsErrValue = False
        Me.txtData29.NnsExitCheck = True
        Me.txtData29.NnsFormat = "0"
        Me.txtData29.NnsMaxByte = 3
        Me.txtData29.NnsMaxValue = CType(999, Long)
        Me.txtData29.NnsMinValue = CType(0, Long)
        Me.txtData29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData29.NnsMsg = ""
        Me.txtData29.NnsNextFocus = True
        Me.txtData29.NnsOnlyChar = ""
        Me.txtData29.NnsSelAll = True
        Me.txtData29.Nnsﾏｲﾅｽ = False
        Me.txtData29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData29.Size = New System.Drawing.Size(40, 20)
        Me.txtData29.TabIndex = 28
        Me.txtData29.Text = "1"
        '
        'lblData28
        '
        Me.lblData28.BackColor = System.Drawing.Color.Thistle
        Me.lblData28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData28.Location = New System.Drawing.Point(282, 245)
        Me.lblData28.Name = "lblData28"
        Me.lblData28.Size = New System.Drawing.Size(40, 25)
        Me.lblData28.TabIndex = 73
        Me.lblData28.Text = "1"
        Me.lblData28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData28
        '
        Me.txtData28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData28.Location = New System.Drawing.Point(282, 270)
        Me.txtData28.MaxLength = 3
        Me.txtData28.Name = "txtData28"
        Me.txtData28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData28.NnsDecimal = CType(0, Short)
        Me.txtData28.NnsDefault = "0"
        Me.txtData28.NnsErrValue = False
        Me.txtData28.NnsExitCheck = True
        Me.txtData28.NnsFormat = "0"
        Me.txtData28.NnsMaxByte = 3
        Me.txtData28.NnsMaxValue = CType(999, Long)
        Me.txtData28.NnsMinValue = CType(0, Long)
        Me.txtData28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData28.NnsMsg = ""
        Me.txtData28.NnsNextFocus = True
        Me.txtData28.NnsOnlyChar = ""
        Me.txtData28.NnsSelAll = True
        Me.txtData28.Nnsﾏｲﾅｽ = False
        Me.txtData28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData28.Size = New System.Drawing.Size(40, 20)
        Me.txtData28.TabIndex = 27
        Me.txtData28.Text = "1"
        '
        'lblData27
        '
        Me.lblData27.BackColor = System.Drawing.Color.Thistle
        Me.lblData27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData27.Location = New System.Drawing.Point(242, 245)
        Me.lblData27.Name = "lblData27"
        Me.lblData27.Size = New System.Drawing.Size(40, 25)
        Me.lblData27.TabIndex = 71
        Me.lblData27.Text = "1"
        Me.lblData27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData27
        '
        Me.txtData27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData27.Location = New System.Drawing.Point(242, 270)
        Me.txtData27.MaxLength = 3
        Me.txtData27.Name = "txtData27"
        Me.txtData27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData27.NnsDecimal = CType(0, Short)
        Me.txtData27.NnsDefault = "0"
        Me.txtData27.NnsErrValue = False
        Me.txtData27.NnsExitCheck = True
        Me.txtData27.NnsFormat = "0"
        Me.txtData27.NnsMaxByte = 3
        Me.txtData27.NnsMaxValue = CType(999, Long)
        Me.txtData27.NnsMinValue = CType(0, Long)
        Me.txtData27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData27.NnsMsg = ""
        Me.txtData27.NnsNextFocus = True
        Me.txtData27.NnsOnlyChar = ""
        Me.txtData27.NnsSelAll = True
        Me.txtData27.Nnsﾏｲﾅｽ = False
        Me.txtData27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData27.Size = New System.Drawing.Size(40, 20)
        Me.txtData27.TabIndex = 26
        Me.txtData27.Text = "1"
        '
        'lblData26
        '
        Me.lblData26.BackColor = System.Drawing.Color.Thistle
        Me.lblData26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData26.Location = New System.Drawing.Point(202, 245)
        Me.lblData26.Name = "lblData26"
        Me.lblData26.Size = New System.Drawing.Size(40, 25)
        Me.lblData26.TabIndex = 69
        Me.lblData26.Text = "1"
        Me.lblData26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData26
        '
        Me.txtData26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData26.Location = New System.Drawing.Point(202, 270)
        Me.txtData26.MaxLength = 3
        Me.txtData26.Name = "txtData26"
        Me.txtData26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData26.NnsDecimal = CType(0, Short)
        Me.txtData26.NnsDefault = "0"
        Me.txtData26.NnsErrValue = False
        Me.txtData26.NnsExitCheck = True
        Me.txtData26.NnsFormat = "0"
        Me.txtData26.NnsMaxByte = 3
        Me.txtData26.NnsMaxValue = CType(999, Long)
        Me.txtData26.NnsMinValue = CType(0, Long)
        Me.txtData26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData26.NnsMsg = ""
        Me.txtData26.NnsNextFocus = True
        Me.txtData26.NnsOnlyChar = ""
        Me.txtData26.NnsSelAll = True
        Me.txtData26.Nnsﾏｲﾅｽ = False
        Me.txtData26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData26.Size = New System.Drawing.Size(40, 20)
        Me.txtData26.TabIndex = 25
        Me.txtData26.Text = "1"
        '
        'lblData75
        '
        Me.lblData75.BackColor = System.Drawing.Color.Thistle
        Me.lblData75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData75.Location = New System.Drawing.Point(562, 347)
        Me.lblData75.Name = "lblData75"
        Me.lblData75.Size = New System.Drawing.Size(40, 25)
        Me.lblData75.TabIndex = 187
        Me.lblData75.Text = "1"
        Me.lblData75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData75
        '
        Me.txtData75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData75.Location = New System.Drawing.Point(562, 372)
        Me.txtData75.MaxLength = 3
        Me.txtData75.Name = "txtData75"
        Me.txtData75.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData75.NnsDecimal = CType(0, Short)
        Me.txtData75.NnsDefault = "0"
        Me.txtData75.NnsErrValue = False
        Me.txtData75.NnsExitCheck = True
        Me.txtData75.NnsFormat = "0"
        Me.txtData75.NnsMaxByte = 3
        Me.txtData75.NnsMaxValue = CType(999, Long)
        Me.txtData75.NnsMinValue = CType(0, Long)
        Me.txtData75.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData75.NnsMsg = ""
        Me.txtData75.NnsNextFocus = True
        Me.txtData75.NnsOnlyChar = ""
        Me.txtData75.NnsSelAll = True
        Me.txtData75.Nnsﾏｲﾅｽ = False
        Me.txtData75.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData75.Size = New System.Drawing.Size(40, 20)
        Me.txtData75.TabIndex = 74
        Me.txtData75.Text = "1"
        '
        'lblData74
        '
        Me.lblData74.BackColor = System.Drawing.Color.Thistle
        Me.lblData74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData74.Location = New System.Drawing.Point(522, 347)
        Me.lblData74.Name = "lblData74"
        Me.lblData74.Size = New System.Drawing.Size(40, 25)
        Me.lblData74.TabIndex = 185
        Me.lblData74.Text = "1"
        Me.lblData74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData74
        '
        Me.txtData74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData74.Location = New System.Drawing.Point(522, 372)
        Me.txtData74.MaxLength = 3
        Me.txtData74.Name = "txtData74"
        Me.txtData74.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData74.NnsDecimal = CType(0, Short)
        Me.txtData74.NnsDefault = "0"
        Me.txtData74.NnsErrValue = False
        Me.txtData74.NnsExitCheck = True
        Me.txtData74.NnsFormat = "0"
        Me.txtData74.NnsMaxByte = 3
        Me.txtData74.NnsMaxValue = CType(999, Long)
        Me.txtData74.NnsMinValue = CType(0, Long)
        Me.txtData74.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData74.NnsMsg = ""
        Me.txtData74.NnsNextFocus = True
        Me.txtData74.NnsOnlyChar = ""
        Me.txtData74.NnsSelAll = True
        Me.txtData74.Nnsﾏｲﾅｽ = False
        Me.txtData74.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData74.Size = New System.Drawing.Size(40, 20)
        Me.txtData74.TabIndex = 73
        Me.txtData74.Text = "1"
        '
        'lblData73
        '
        Me.lblData73.BackColor = System.Drawing.Color.Thistle
        Me.lblData73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData73.Location = New System.Drawing.Point(482, 347)
        Me.lblData73.Name = "lblData73"
        Me.lblData73.Size = New System.Drawing.Size(40, 25)
        Me.lblData73.TabIndex = 183
        Me.lblData73.Text = "1"
        Me.lblData73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData73
        '
        Me.txtData73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData73.Location = New System.Drawing.Point(482, 372)
        Me.txtData73.MaxLength = 3
        Me.txtData73.Name = "txtData73"
        Me.txtData73.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData73.NnsDecimal = CType(0, Short)
        Me.txtData73.NnsDefault = "0"
        Me.txtData73.NnsErrValue = False
        Me.txtData73.NnsExitCheck = True
        Me.txtData73.NnsFormat = "0"
        Me.txtData73.NnsMaxByte = 3
        Me.txtData73.NnsMaxValue = CType(999, Long)
        Me.txtData73.NnsMinValue = CType(0, Long)
        Me.txtData73.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData73.NnsMsg = ""
        Me.txtData73.NnsNextFocus = True
        Me.txtData73.NnsOnlyChar = ""
        Me.txtData73.NnsSelAll = True
        Me.txtData73.Nnsﾏｲﾅｽ = False
        Me.txtData73.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData73.Size = New System.Drawing.Size(40, 20)
        Me.txtData73.TabIndex = 72
        Me.txtData73.Text = "1"
        '
        'lblData72
        '
        Me.lblData72.BackColor = System.Drawing.Color.Thistle
        Me.lblData72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData72.Location = New System.Drawing.Point(442, 347)
        Me.lblData72.Name = "lblData72"
        Me.lblData72.Size = New System.Drawing.Size(40, 25)
        Me.lblData72.TabIndex = 181
        Me.lblData72.Text = "1"
        Me.lblData72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData72
        '
        Me.txtData72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData72.Location = New System.Drawing.Point(442, 372)
        Me.txtData72.MaxLength = 3
        Me.txtData72.Name = "txtData72"
        Me.txtData72.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData72.NnsDecimal = CType(0, Short)
        Me.txtData72.NnsDefault = "0"
        Me.txtData72.NnsErrValue = False
        Me.txtData72.NnsExitCheck = True
        Me.txtData72.NnsFormat = "0"
        Me.txtData72.NnsMaxByte = 3
        Me.txtData72.NnsMaxValue = CType(999, Long)
        Me.txtData72.NnsMinValue = CType(0, Long)
        Me.txtData72.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData72.NnsMsg = ""
        Me.txtData72.NnsNextFocus = True
        Me.txtData72.NnsOnlyChar = ""
        Me.txtData72.NnsSelAll = True
        Me.txtData72.Nnsﾏｲﾅｽ = False
        Me.txtData72.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData72.Size = New System.Drawing.Size(40, 20)
        Me.txtData72.TabIndex = 71
        Me.txtData72.Text = "1"
        '
        'lblData71
        '
        Me.lblData71.BackColor = System.Drawing.Color.Thistle
        Me.lblData71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData71.Location = New System.Drawing.Point(402, 347)
        Me.lblData71.Name = "lblData71"
        Me.lblData71.Size = New System.Drawing.Size(40, 25)
        Me.lblData71.TabIndex = 179
        Me.lblData71.Text = "1"
        Me.lblData71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData71
        '
        Me.txtData71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData71.Location = New System.Drawing.Point(402, 372)
        Me.txtData71.MaxLength = 3
        Me.txtData71.Name = "txtData71"
        Me.txtData71.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData71.NnsDecimal = CType(0, Short)
        Me.txtData71.NnsDefault = "0"
        Me.txtData71.NnsErrValue = False
        Me.txtData71.NnsExitCheck = True
        Me.txtData71.NnsFormat = "0"
        Me.txtData71.NnsMaxByte = 3
        Me.txtData71.NnsMaxValue = CType(999, Long)
        Me.txtData71.NnsMinValue = CType(0, Long)
        Me.txtData71.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData71.NnsMsg = ""
        Me.txtData71.NnsNextFocus = True
        Me.txtData71.NnsOnlyChar = ""
        Me.txtData71.NnsSelAll = True
        Me.txtData71.Nnsﾏｲﾅｽ = False
        Me.txtData71.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData71.Size = New System.Drawing.Size(40, 20)
        Me.txtData71.TabIndex = 70
        Me.txtData71.Text = "1"
        '
        'lblData80
        '
        Me.lblData80.BackColor = System.Drawing.Color.Thistle
        Me.lblData80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData80.Location = New System.Drawing.Point(760, 347)
        Me.lblData80.Name = "lblData80"
        Me.lblData80.Size = New System.Drawing.Size(40, 25)
        Me.lblData80.TabIndex = 177
        Me.lblData80.Text = "1"
        Me.lblData80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData80
        '
        Me.txtData80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData80.Location = New System.Drawing.Point(760, 372)
        Me.txtData80.MaxLength = 3
        Me.txtData80.Name = "txtData80"
        Me.txtData80.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData80.NnsDecimal = CType(0, Short)
        Me.txtData80.NnsDefault = "0"
        Me.txtData80.NnsErrValue = False
        Me.txtData80.NnsExitCheck = True
        Me.txtData80.NnsFormat = "0"
        Me.txtData80.NnsMaxByte = 3
        Me.txtData80.NnsMaxValue = CType(999, Long)
        Me.txtData80.NnsMinValue = CType(0, Long)
        Me.txtData80.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData80.NnsMsg = ""
        Me.txtData80.NnsNextFocus = True
        Me.txtData80.NnsOnlyChar = ""
        Me.txtData80.NnsSelAll = True
        Me.txtData80.Nnsﾏｲﾅｽ = False
        Me.txtData80.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData80.Size = New System.Drawing.Size(40, 20)
        Me.txtData80.TabIndex = 79
        Me.txtData80.Text = "1"
        '
        'lblData79
        '
        Me.lblData79.BackColor = System.Drawing.Color.Thistle
        Me.lblData79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData79.Location = New System.Drawing.Point(720, 347)
        Me.lblData79.Name = "lblData79"
        Me.lblData79.Size = New System.Drawing.Size(40, 25)
        Me.lblData79.TabIndex = 175
        Me.lblData79.Text = "1"
        Me.lblData79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData79
        '
        Me.txtData79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData79.Location = New System.Drawing.Point(720, 372)
        Me.txtData79.MaxLength = 3
        Me.txtData79.Name = "txtData79"
        Me.txtData79.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData79.NnsDecimal = CType(0, Short)
        Me.txtData79.NnsDefault = "0"
        Me.txtData79.NnsErrValue = False
        Me.txtData79.NnsExitCheck = True
        Me.txtData79.NnsFormat = "0"
        Me.txtData79.NnsMaxByte = 3
        Me.txtData79.NnsMaxValue = CType(999, Long)
        Me.txtData79.NnsMinValue = CType(0, Long)
        Me.txtData79.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData79.NnsMsg = ""
        Me.txtData79.NnsNextFocus = True
        Me.txtData79.NnsOnlyChar = ""
        Me.txtData79.NnsSelAll = True
        Me.txtData79.Nnsﾏｲﾅｽ = False
        Me.txtData79.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData79.Size = New System.Drawing.Size(40, 20)
        Me.txtData79.TabIndex = 78
        Me.txtData79.Text = "1"
        '
        'lblData78
        '
        Me.lblData78.BackColor = System.Drawing.Color.Thistle
        Me.lblData78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData78.Location = New System.Drawing.Point(680, 347)
        Me.lblData78.Name = "lblData78"
        Me.lblData78.Size = New System.Drawing.Size(40, 25)
        Me.lblData78.TabIndex = 173
        Me.lblData78.Text = "1"
        Me.lblData78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData78
        '
        Me.txtData78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData78.Location = New System.Drawing.Point(680, 372)
        Me.txtData78.MaxLength = 3
        Me.txtData78.Name = "txtData78"
        Me.txtData78.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData78.NnsDecimal = CType(0, Short)
        Me.txtData78.NnsDefault = "0"
        Me.txtData78.NnsErrValue = False
        Me.txtData78.NnsExitCheck = True
        Me.txtData78.NnsFormat = "0"
        Me.txtData78.NnsMaxByte = 3
        Me.txtData78.NnsMaxValue = CType(999, Long)
        Me.txtData78.NnsMinValue = CType(0, Long)
        Me.txtData78.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData78.NnsMsg = ""
        Me.txtData78.NnsNextFocus = True
        Me.txtData78.NnsOnlyChar = ""
        Me.txtData78.NnsSelAll = True
        Me.txtData78.Nnsﾏｲﾅｽ = False
        Me.txtData78.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData78.Size = New System.Drawing.Size(40, 20)
        Me.txtData78.TabIndex = 77
        Me.txtData78.Text = "1"
        '
        'lblData77
        '
        Me.lblData77.BackColor = System.Drawing.Color.Thistle
        Me.lblData77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData77.Location = New System.Drawing.Point(640, 347)
        Me.lblData77.Name = "lblData77"
        Me.lblData77.Size = New System.Drawing.Size(40, 25)
        Me.lblData77.TabIndex = 171
        Me.lblData77.Text = "1"
        Me.lblData77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData77
        '
        Me.txtData77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData77.Location = New System.Drawing.Point(640, 372)
        Me.txtData77.MaxLength = 3
        Me.txtData77.Name = "txtData77"
        Me.txtData77.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData77.NnsDecimal = CType(0, Short)
        Me.txtData77.NnsDefault = "0"
        Me.txtData77.NnsErrValue = False
        Me.txtData77.NnsExitCheck = True
        Me.txtData77.NnsFormat = "0"
        Me.txtData77.NnsMaxByte = 3
        Me.txtData77.NnsMaxValue = CType(999, Long)
        Me.txtData77.NnsMinValue = CType(0, Long)
        Me.txtData77.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData77.NnsMsg = ""
        Me.txtData77.NnsNextFocus = True
        Me.txtData77.NnsOnlyChar = ""
        Me.txtData77.NnsSelAll = True
        Me.txtData77.Nnsﾏｲﾅｽ = False
        Me.txtData77.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData77.Size = New System.Drawing.Size(40, 20)
        Me.txtData77.TabIndex = 76
        Me.txtData77.Text = "1"
        '
        'lblData76
        '
        Me.lblData76.BackColor = System.Drawing.Color.Thistle
        Me.lblData76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData76.Location = New System.Drawing.Point(600, 347)
        Me.lblData76.Name = "lblData76"
        Me.lblData76.Size = New System.Drawing.Size(40, 25)
        Me.lblData76.TabIndex = 169
        Me.lblData76.Text = "1"
        Me.lblData76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData76
        '
        Me.txtData76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData76.Location = New System.Drawing.Point(600, 372)
        Me.txtData76.MaxLength = 3
        Me.txtData76.Name = "txtData76"
        Me.txtData76.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData76.NnsDecimal = CType(0, Short)
        Me.txtData76.NnsDefault = "0"
        Me.txtData76.NnsErrValue = False
        Me.txtData76.NnsExitCheck = True
        Me.txtData76.NnsFormat = "0"
        Me.txtData76.NnsMaxByte = 3
        Me.txtData76.NnsMaxValue = CType(999, Long)
        Me.txtData76.NnsMinValue = CType(0, Long)
        Me.txtData76.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData76.NnsMsg = ""
        Me.txtData76.NnsNextFocus = True
        Me.txtData76.NnsOnlyChar = ""
        Me.txtData76.NnsSelAll = True
        Me.txtData76.Nnsﾏｲﾅｽ = False
        Me.txtData76.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData76.Size = New System.Drawing.Size(40, 20)
        Me.txtData76.TabIndex = 75
        Me.txtData76.Text = "1"
        '
        'lblData65
        '
        Me.lblData65.BackColor = System.Drawing.Color.Thistle
        Me.lblData65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData65.Location = New System.Drawing.Point(164, 347)
        Me.lblData65.Name = "lblData65"
        Me.lblData65.Size = New System.Drawing.Size(40, 25)
        Me.lblData65.TabIndex = 167
        Me.lblData65.Text = "1"
        Me.lblData65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData65
        '
        Me.txtData65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData65.Location = New System.Drawing.Point(164, 372)
        Me.txtData65.MaxLength = 3
        Me.txtData65.Name = "txtData65"
        Me.txtData65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData65.NnsDecimal = CType(0, Short)
        Me.txtData65.NnsDefault = "0"
        Me.txtData65.NnsErrValue = False
        Me.txtData65.NnsExitCheck = True
        Me.txtData65.NnsFormat = "0"
        Me.txtData65.NnsMaxByte = 3
        Me.txtData65.NnsMaxValue = CType(999, Long)
        Me.txtData65.NnsMinValue = CType(0, Long)
        Me.txtData65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData65.NnsMsg = ""
        Me.txtData65.NnsNextFocus = True
        Me.txtData65.NnsOnlyChar = ""
        Me.txtData65.NnsSelAll = True
        Me.txtData65.Nnsﾏｲﾅｽ = False
        Me.txtData65.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData65.Size = New System.Drawing.Size(40, 20)
        Me.txtData65.TabIndex = 64
        Me.txtData65.Text = "1"
        '
        'lblData64
        '
        Me.lblData64.BackColor = System.Drawing.Color.Thistle
        Me.lblData64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData64.Location = New System.Drawing.Point(124, 347)
        Me.lblData64.Name = "lblData64"
        Me.lblData64.Size = New System.Drawing.Size(40, 25)
        Me.lblData64.TabIndex = 165
        Me.lblData64.Text = "1"
        Me.lblData64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData64
        '
        Me.txtData64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData64.Location = New System.Drawing.Point(124, 372)
        Me.txtData64.MaxLength = 3
        Me.txtData64.Name = "txtData64"
        Me.txtData64.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData64.NnsDecimal = CType(0, Short)
        Me.txtData64.NnsDefault = "0"
        Me.txtData64.NnsErrValue = False
        Me.txtData64.NnsExitCheck = True
        Me.txtData64.NnsFormat = "0"
        Me.txtData64.NnsMaxByte = 3
        Me.txtData64.NnsMaxValue = CType(999, Long)
        Me.txtData64.NnsMinValue = CType(0, Long)
        Me.txtData64.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData64.NnsMsg = ""
        Me.txtData64.NnsNextFocus = True
        Me.txtData64.NnsOnlyChar = ""
        Me.txtData64.NnsSelAll = True
        Me.txtData64.Nnsﾏｲﾅｽ = False
        Me.txtData64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData64.Size = New System.Drawing.Size(40, 20)
        Me.txtData64.TabIndex = 63
        Me.txtData64.Text = "1"
        '
        'lblData63
        '
        Me.lblData63.BackColor = System.Drawing.Color.Thistle
        Me.lblData63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData63.Location = New System.Drawing.Point(84, 347)
        Me.lblData63.Name = "lblData63"
        Me.lblData63.Size = New System.Drawing.Size(40, 25)
        Me.lblData63.TabIndex = 163
        Me.lblData63.Text = "1"
        Me.lblData63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData63
        '
        Me.txtData63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData63.Location = New System.Drawing.Point(84, 372)
        Me.txtData63.MaxLength = 3
        Me.txtData63.Name = "txtData63"
        Me.txtData63.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData63.NnsDecimal = CType(0, Short)
        Me.txtData63.NnsDefault = "0"
        Me.txtData63.NnsErrValue = False
        Me.txtData63.NnsExitCheck = True
        Me.txtData63.NnsFormat = "0"
        Me.txtData63.NnsMaxByte = 3
        Me.txtData63.NnsMaxValue = CType(999, Long)
        Me.txtData63.NnsMinValue = CType(0, Long)
        Me.txtData63.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData63.NnsMsg = ""
        Me.txtData63.NnsNextFocus = True
        Me.txtData63.NnsOnlyChar = ""
        Me.txtData63.NnsSelAll = True
        Me.txtData63.Nnsﾏｲﾅｽ = False
        Me.txtData63.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData63.Size = New System.Drawing.Size(40, 20)
        Me.txtData63.TabIndex = 62
        Me.txtData63.Text = "1"
        '
        'lblData62
        '
        Me.lblData62.BackColor = System.Drawing.Color.Thistle
        Me.lblData62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData62.Location = New System.Drawing.Point(44, 347)
        Me.lblData62.Name = "lblData62"
        Me.lblData62.Size = New System.Drawing.Size(40, 25)
        Me.lblData62.TabIndex = 161
        Me.lblData62.Text = "1"
        Me.lblData62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData62
        '
        Me.txtData62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData62.Location = New System.Drawing.Point(44, 372)
        Me.txtData62.MaxLength = 3
        Me.txtData62.Name = "txtData62"
        Me.txtData62.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData62.NnsDecimal = CType(0, Short)
        Me.txtData62.NnsDefault = "0"
        Me.txtData62.NnsErrValue = False
        Me.txtData62.NnsExitCheck = True
        Me.txtData62.NnsFormat = "0"
        Me.txtData62.NnsMaxByte = 3
        Me.txtData62.NnsMaxValue = CType(999, Long)
        Me.txtData62.NnsMinValue = CType(0, Long)
        Me.txtData62.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData62.NnsMsg = ""
        Me.txtData62.NnsNextFocus = True
        Me.txtData62.NnsOnlyChar = ""
        Me.txtData62.NnsSelAll = True
        Me.txtData62.Nnsﾏｲﾅｽ = False
        Me.txtData62.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData62.Size = New System.Drawing.Size(40, 20)
        Me.txtData62.TabIndex = 61
        Me.txtData62.Text = "1"
        '
        'lblData61
        '
        Me.lblData61.BackColor = System.Drawing.Color.Thistle
        Me.lblData61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData61.Location = New System.Drawing.Point(4, 347)
        Me.lblData61.Name = "lblData61"
        Me.lblData61.Size = New System.Drawing.Size(40, 25)
        Me.lblData61.TabIndex = 159
        Me.lblData61.Text = "1"
        Me.lblData61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData61
        '
        Me.txtData61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData61.Location = New System.Drawing.Point(4, 372)
        Me.txtData61.MaxLength = 3
        Me.txtData61.Name = "txtData61"
        Me.txtData61.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData61.NnsDecimal = CType(0, Short)
        Me.txtData61.NnsDefault = "0"
        Me.txtData61.NnsErrValue = False
        Me.txtData61.NnsExitCheck = True
        Me.txtData61.NnsFormat = "0"
        Me.txtData61.NnsMaxByte = 3
        Me.txtData61.NnsMaxValue = CType(999, Long)
        Me.txtData61.NnsMinValue = CType(0, Long)
        Me.txtData61.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData61.NnsMsg = ""
        Me.txtData61.NnsNextFocus = True
        Me.txtData61.NnsOnlyChar = ""
        Me.txtData61.NnsSelAll = True
        Me.txtData61.Nnsﾏｲﾅｽ = False
        Me.txtData61.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData61.Size = New System.Drawing.Size(40, 20)
        Me.txtData61.TabIndex = 60
        Me.txtData61.Text = "1"
        '
        'lblData70
        '
        Me.lblData70.BackColor = System.Drawing.Color.Thistle
        Me.lblData70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData70.Location = New System.Drawing.Point(362, 347)
        Me.lblData70.Name = "lblData70"
        Me.lblData70.Size = New System.Drawing.Size(40, 25)
        Me.lblData70.TabIndex = 157
        Me.lblData70.Text = "1"
        Me.lblData70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData70
        '
        Me.txtData70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData70.Location = New System.Drawing.Point(362, 372)
        Me.txtData70.MaxLength = 3
        Me.txtData70.Name = "txtData70"
        Me.txtData70.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData70.NnsDecimal = CType(0, Short)
        Me.txtData70.NnsDefault = "0"

    End Sub

End Class
