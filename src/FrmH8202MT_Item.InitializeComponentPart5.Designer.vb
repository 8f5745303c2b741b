Partial Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーで変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtData47.NnsErrValue = False
        Me.txtData47.NnsExitCheck = True
        Me.txtData47.NnsFormat = "0"
        Me.txtData47.NnsMaxByte = 3
        Me.txtData47.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData47.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData47.NnsMsg = ""
        Me.txtData47.NnsNextFocus = True
        Me.txtData47.NnsOnlyChar = ""
        Me.txtData47.NnsSelAll = True
        Me.txtData47.Nnsﾏｲﾅｽ = False
        Me.txtData47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData47.Size = New System.Drawing.Size(40, 20)
        Me.txtData47.TabIndex = 46
        Me.txtData47.Text = "1"
        '
        'lblData46
        '
        Me.lblData46.BackColor = System.Drawing.Color.Thistle
        Me.lblData46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData46.Location = New System.Drawing.Point(202, 296)
        Me.lblData46.Name = "lblData46"
        Me.lblData46.Size = New System.Drawing.Size(40, 25)
        Me.lblData46.TabIndex = 109
        Me.lblData46.Text = "1"
        Me.lblData46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData46
        '
        Me.txtData46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData46.Location = New System.Drawing.Point(202, 321)
        Me.txtData46.MaxLength = 3
        Me.txtData46.Name = "txtData46"
        Me.txtData46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData46.NnsDecimal = 0
        Me.txtData46.NnsDefault = "0"
        Me.txtData46.NnsErrValue = False
        Me.txtData46.NnsExitCheck = True
        Me.txtData46.NnsFormat = "0"
        Me.txtData46.NnsMaxByte = 3
        Me.txtData46.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData46.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData46.NnsMsg = ""
        Me.txtData46.NnsNextFocus = True
        Me.txtData46.NnsOnlyChar = ""
        Me.txtData46.NnsSelAll = True
        Me.txtData46.Nnsﾏｲﾅｽ = False
        Me.txtData46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData46.Size = New System.Drawing.Size(40, 20)
        Me.txtData46.TabIndex = 45
        Me.txtData46.Text = "1"
        '
        'lblData95
        '
        Me.lblData95.BackColor = System.Drawing.Color.Thistle
        Me.lblData95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData95.Location = New System.Drawing.Point(562, 399)
        Me.lblData95.Name = "lblData95"
        Me.lblData95.Size = New System.Drawing.Size(40, 25)
        Me.lblData95.TabIndex = 227
        Me.lblData95.Text = "1"
        Me.lblData95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData95
        '
        Me.txtData95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData95.Location = New System.Drawing.Point(562, 424)
        Me.txtData95.MaxLength = 3
        Me.txtData95.Name = "txtData95"
        Me.txtData95.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData95.NnsDecimal = 0
        Me.txtData95.NnsDefault = "0"
        Me.txtData95.NnsErrValue = False
        Me.txtData95.NnsExitCheck = True
        Me.txtData95.NnsFormat = "0"
        Me.txtData95.NnsMaxByte = 3
        Me.txtData95.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData95.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData95.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData95.NnsMsg = ""
        Me.txtData95.NnsNextFocus = True
        Me.txtData95.NnsOnlyChar = ""
        Me.txtData95.NnsSelAll = True
        Me.txtData95.Nnsﾏｲﾅｽ = False
        Me.txtData95.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData95.Size = New System.Drawing.Size(40, 20)
        Me.txtData95.TabIndex = 94
        Me.txtData95.Text = "1"
        '
        'lblData94
        '
        Me.lblData94.BackColor = System.Drawing.Color.Thistle
        Me.lblData94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData94.Location = New System.Drawing.Point(522, 399)
        Me.lblData94.Name = "lblData94"
        Me.lblData94.Size = New System.Drawing.Size(40, 25)
        Me.lblData94.TabIndex = 225
        Me.lblData94.Text = "1"
        Me.lblData94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData94
        '
        Me.txtData94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData94.Location = New System.Drawing.Point(522, 424)
        Me.txtData94.MaxLength = 3
        Me.txtData94.Name = "txtData94"
        Me.txtData94.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData94.NnsDecimal = 0
        Me.txtData94.NnsDefault = "0"
        Me.txtData94.NnsErrValue = False
        Me.txtData94.NnsExitCheck = True
        Me.txtData94.NnsFormat = "0"
        Me.txtData94.NnsMaxByte = 3
        Me.txtData94.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData94.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData94.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData94.NnsMsg = ""
        Me.txtData94.NnsNextFocus = True
        Me.txtData94.NnsOnlyChar = ""
        Me.txtData94.NnsSelAll = True
        Me.txtData94.Nnsﾏｲﾅｽ = False
        Me.txtData94.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData94.Size = New System.Drawing.Size(40, 20)
        Me.txtData94.TabIndex = 93
        Me.txtData94.Text = "1"
        '
        'lblData93
        '
        Me.lblData93.BackColor = System.Drawing.Color.Thistle
        Me.lblData93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData93.Location = New System.Drawing.Point(482, 399)
        Me.lblData93.Name = "lblData93"
        Me.lblData93.Size = New System.Drawing.Size(40, 25)
        Me.lblData93.TabIndex = 223
        Me.lblData93.Text = "1"
        Me.lblData93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData93
        '
        Me.txtData93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData93.Location = New System.Drawing.Point(482, 424)
        Me.txtData93.MaxLength = 3
        Me.txtData93.Name = "txtData93"
        Me.txtData93.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData93.NnsDecimal = 0
        Me.txtData93.NnsDefault = "0"
        Me.txtData93.NnsErrValue = False
        Me.txtData93.NnsExitCheck = True
        Me.txtData93.NnsFormat = "0"
        Me.txtData93.NnsMaxByte = 3
        Me.txtData93.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData93.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData93.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData93.NnsMsg = ""
        Me.txtData93.NnsNextFocus = True
        Me.txtData93.NnsOnlyChar = ""
        Me.txtData93.NnsSelAll = True
        Me.txtData93.Nnsﾏｲﾅｽ = False
        Me.txtData93.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData93.Size = New System.Drawing.Size(40, 20)
        Me.txtData93.TabIndex = 92
        Me.txtData93.Text = "1"
        '
        'lblData92
        '
        Me.lblData92.BackColor = System.Drawing.Color.Thistle
        Me.lblData92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData92.Location = New System.Drawing.Point(442, 399)
        Me.lblData92.Name = "lblData92"
        Me.lblData92.Size = New System.Drawing.Size(40, 25)
        Me.lblData92.TabIndex = 221
        Me.lblData92.Text = "1"
        Me.lblData92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData92
        '
        Me.txtData92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData92.Location = New System.Drawing.Point(442, 424)
        Me.txtData92.MaxLength = 3
        Me.txtData92.Name = "txtData92"
        Me.txtData92.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData92.NnsDecimal = 0
        Me.txtData92.NnsDefault = "0"
        Me.txtData92.NnsErrValue = False
        Me.txtData92.NnsExitCheck = True
        Me.txtData92.NnsFormat = "0"
        Me.txtData92.NnsMaxByte = 3
        Me.txtData92.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData92.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData92.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData92.NnsMsg = ""
        Me.txtData92.NnsNextFocus = True
        Me.txtData92.NnsOnlyChar = ""
        Me.txtData92.NnsSelAll = True
        Me.txtData92.Nnsﾏｲﾅｽ = False
        Me.txtData92.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData92.Size = New System.Drawing.Size(40, 20)
        Me.txtData92.TabIndex = 91
        Me.txtData92.Text = "1"
        '
        'lblData91
        '
        Me.lblData91.BackColor = System.Drawing.Color.Thistle
        Me.lblData91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData91.Location = New System.Drawing.Point(402, 399)
        Me.lblData91.Name = "lblData91"
        Me.lblData91.Size = New System.Drawing.Size(40, 25)
        Me.lblData91.TabIndex = 219
        Me.lblData91.Text = "1"
        Me.lblData91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData91
        '
        Me.txtData91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData91.Location = New System.Drawing.Point(402, 424)
        Me.txtData91.MaxLength = 3
        Me.txtData91.Name = "txtData91"
        Me.txtData91.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData91.NnsDecimal = 0
        Me.txtData91.NnsDefault = "0"
        Me.txtData91.NnsErrValue = False
        Me.txtData91.NnsExitCheck = True
        Me.txtData91.NnsFormat = "0"
        Me.txtData91.NnsMaxByte = 3
        Me.txtData91.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData91.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData91.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData91.NnsMsg = ""
        Me.txtData91.NnsNextFocus = True
        Me.txtData91.NnsOnlyChar = ""
        Me.txtData91.NnsSelAll = True
        Me.txtData91.Nnsﾏｲﾅｽ = False
        Me.txtData91.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData91.Size = New System.Drawing.Size(40, 20)
        Me.txtData91.TabIndex = 90
        Me.txtData91.Text = "1"
        '
        'lblData99
        '
        Me.lblData99.BackColor = System.Drawing.Color.Thistle
        Me.lblData99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData99.Location = New System.Drawing.Point(720, 399)
        Me.lblData99.Name = "lblData99"
        Me.lblData99.Size = New System.Drawing.Size(40, 25)
        Me.lblData99.TabIndex = 215
        Me.lblData99.Text = "1"
        Me.lblData99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData99
        '
        Me.txtData99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData99.Location = New System.Drawing.Point(720, 424)
        Me.txtData99.MaxLength = 3
        Me.txtData99.Name = "txtData99"
        Me.txtData99.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData99.NnsDecimal = 0
        Me.txtData99.NnsDefault = "0"
        Me.txtData99.NnsErrValue = False
        Me.txtData99.NnsExitCheck = True
        Me.txtData99.NnsFormat = "0"
        Me.txtData99.NnsMaxByte = 3
        Me.txtData99.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData99.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData99.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData99.NnsMsg = ""
        Me.txtData99.NnsNextFocus = True
        Me.txtData99.NnsOnlyChar = ""
        Me.txtData99.NnsSelAll = True
        Me.txtData99.Nnsﾏｲﾅｽ = False
        Me.txtData99.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData99.Size = New System.Drawing.Size(40, 20)
        Me.txtData99.TabIndex = 98
        Me.txtData99.Text = "1"
        '
        'lblData98
        '
        Me.lblData98.BackColor = System.Drawing.Color.Thistle
        Me.lblData98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData98.Location = New System.Drawing.Point(680, 399)
        Me.lblData98.Name = "lblData98"
        Me.lblData98.Size = New System.Drawing.Size(40, 25)
        Me.lblData98.TabIndex = 213
        Me.lblData98.Text = "1"
        Me.lblData98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData98
        '
        Me.txtData98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData98.Location = New System.Drawing.Point(680, 424)
        Me.txtData98.MaxLength = 3
        Me.txtData98.Name = "txtData98"
        Me.txtData98.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData98.NnsDecimal = 0
        Me.txtData98.NnsDefault = "0"
        Me.txtData98.NnsErrValue = False
        Me.txtData98.NnsExitCheck = True
        Me.txtData98.NnsFormat = "0"
        Me.txtData98.NnsMaxByte = 3
        Me.txtData98.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData98.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData98.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData98.NnsMsg = ""
        Me.txtData98.NnsNextFocus = True
        Me.txtData98.NnsOnlyChar = ""
        Me.txtData98.NnsSelAll = True
        Me.txtData98.Nnsﾏｲﾅｽ = False
        Me.txtData98.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData98.Size = New System.Drawing.Size(40, 20)
        Me.txtData98.TabIndex = 97
        Me.txtData98.Text = "1"
        '
        'lblData97
        '
        Me.lblData97.BackColor = System.Drawing.Color.Thistle
        Me.lblData97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData97.Location = New System.Drawing.Point(640, 399)
        Me.lblData97.Name = "lblData97"
        Me.lblData97.Size = New System.Drawing.Size(40, 25)
        Me.lblData97.TabIndex = 211
        Me.lblData97.Text = "1"
        Me.lblData97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData97
        '
        Me.txtData97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData97.Location = New System.Drawing.Point(640, 424)
        Me.txtData97.MaxLength = 3
        Me.txtData97.Name = "txtData97"
        Me.txtData97.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData97.NnsDecimal = 0
        Me.txtData97.NnsDefault = "0"
        Me.txtData97.NnsErrValue = False
        Me.txtData97.NnsExitCheck = True
        Me.txtData97.NnsFormat = "0"
        Me.txtData97.NnsMaxByte = 3
        Me.txtData97.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData97.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData97.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData97.NnsMsg = ""
        Me.txtData97.NnsNextFocus = True
        Me.txtData97.NnsOnlyChar = ""
        Me.txtData97.NnsSelAll = True
        Me.txtData97.Nnsﾏｲﾅｽ = False
        Me.txtData97.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData97.Size = New System.Drawing.Size(40, 20)
        Me.txtData97.TabIndex = 96
        Me.txtData97.Text = "1"
        '
        'lblData96
        '
        Me.lblData96.BackColor = System.Drawing.Color.Thistle
        Me.lblData96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData96.Location = New System.Drawing.Point(600, 399)
        Me.lblData96.Name = "lblData96"
        Me.lblData96.Size = New System.Drawing.Size(40, 25)
        Me.lblData96.TabIndex = 209
        Me.lblData96.Text = "1"
        Me.lblData96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData96
        '
        Me.txtData96.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData96.Location = New System.Drawing.Point(600, 424)
        Me.txtData96.MaxLength = 3
        Me.txtData96.Name = "txtData96"
        Me.txtData96.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData96.NnsDecimal = 0
        Me.txtData96.NnsDefault = "0"
        Me.txtData96.NnsErrValue = False
        Me.txtData96.NnsExitCheck = True
        Me.txtData96.NnsFormat = "0"
        Me.txtData96.NnsMaxByte = 3
        Me.txtData96.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData96.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData96.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData96.NnsMsg = ""
        Me.txtData96.NnsNextFocus = True
        Me.txtData96.NnsOnlyChar = ""
        Me.txtData96.NnsSelAll = True
        Me.txtData96.Nnsﾏｲﾅｽ = False
        Me.txtData96.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData96.Size = New System.Drawing.Size(40, 20)
        Me.txtData96.TabIndex = 95
        Me.txtData96.Text = "1"
        '
        'lblData85
        '
        Me.lblData85.BackColor = System.Drawing.Color.Thistle
        Me.lblData85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData85.Location = New System.Drawing.Point(164, 399)
        Me.lblData85.Name = "lblData85"
        Me.lblData85.Size = New System.Drawing.Size(40, 25)
        Me.lblData85.TabIndex = 207
        Me.lblData85.Text = "1"
        Me.lblData85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData85
        '
        Me.txtData85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData85.Location = New System.Drawing.Point(164, 424)
        Me.txtData85.MaxLength = 3
        Me.txtData85.Name = "txtData85"
        Me.txtData85.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData85.NnsDecimal = 0
        Me.txtData85.NnsDefault = "0"
        Me.txtData85.NnsErrValue = False
        Me.txtData85.NnsExitCheck = True
        Me.txtData85.NnsFormat = "0"
        Me.txtData85.NnsMaxByte = 3
        Me.txtData85.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData85.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData85.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData85.NnsMsg = ""
        Me.txtData85.NnsNextFocus = True
        Me.txtData85.NnsOnlyChar = ""
        Me.txtData85.NnsSelAll = True
        Me.txtData85.Nnsﾏｲﾅｽ = False
        Me.txtData85.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData85.Size = New System.Drawing.Size(40, 20)
        Me.txtData85.TabIndex = 84
        Me.txtData85.Text = "1"
        '
        'lblData84
        '
        Me.lblData84.BackColor = System.Drawing.Color.Thistle
        Me.lblData84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData84.Location = New System.Drawing.Point(124, 399)
        Me.lblData84.Name = "lblData84"
        Me.lblData84.Size = New System.Drawing.Size(40, 25)
        Me.lblData84.TabIndex = 205
        Me.lblData84.Text = "1"
        Me.lblData84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData84
        '
        Me.txtData84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData84.Location = New System.Drawing.Point(124, 424)
        Me.txtData84.MaxLength = 3
        Me.txtData84.Name = "txtData84"
        Me.txtData84.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData84.NnsDecimal = 0
        Me.txtData84.NnsDefault = "0"
        Me.txtData84.NnsErrValue = False
        Me.txtData84.NnsExitCheck = True
        Me.txtData84.NnsFormat = "0"
        Me.txtData84.NnsMaxByte = 3
        Me.txtData84.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData84.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData84.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData84.NnsMsg = ""
        Me.txtData84.NnsNextFocus = True
        Me.txtData84.NnsOnlyChar = ""
        Me.txtData84.NnsSelAll = True
        Me.txtData84.Nnsﾏｲﾅｽ = False
        Me.txtData84.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData84.Size = New System.Drawing.Size(40, 20)
        Me.txtData84.TabIndex = 83
        Me.txtData84.Text = "1"
        '
        'lblData83
        '
        Me.lblData83.BackColor = System.Drawing.Color.Thistle
        Me.lblData83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData83.Location = New System.Drawing.Point(84, 399)
        Me.lblData83.Name = "lblData83"
        Me.lblData83.Size = New System.Drawing.Size(40, 25)
        Me.lblData83.TabIndex = 203
        Me.lblData83.Text = "1"
        Me.lblData83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData83
        '
        Me.txtData83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData83.Location = New System.Drawing.Point(84, 424)
        Me.txtData83.MaxLength = 3
        Me.txtData83.Name = "txtData83"
        Me.txtData83.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData83.NnsDecimal = 0
        Me.txtData83.NnsDefault = "0"
        Me.txtData83.NnsErrValue = False
        Me.txtData83.NnsExitCheck = True
        Me.txtData83.NnsFormat = "0"
        Me.txtData83.NnsMaxByte = 3
        Me.txtData83.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData83.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData83.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData83.NnsMsg = ""
        Me.txtData83.NnsNextFocus = True
        Me.txtData83.NnsOnlyChar = ""
        Me.txtData83.NnsSelAll = True
        Me.txtData83.Nnsﾏｲﾅｽ = False
        Me.txtData83.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData83.Size = New System.Drawing.Size(40, 20)
        Me.txtData83.TabIndex = 82
        Me.txtData83.Text = "1"
        '
        'lblData82
        '
        Me.lblData82.BackColor = System.Drawing.Color.Thistle
        Me.lblData82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData82.Location = New System.Drawing.Point(44, 399)
        Me.lblData82.Name = "lblData82"
        Me.lblData82.Size = New System.Drawing.Size(40, 25)
        Me.lblData82.TabIndex = 201
        Me.lblData82.Text = "1"
        Me.lblData82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData82
        '
        Me.txtData82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData82.Location = New System.Drawing.Point(44, 424)
        Me.txtData82.MaxLength = 3
        Me.txtData82.Name = "txtData82"
        Me.txtData82.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData82.NnsDecimal = 0
        Me.txtData82.NnsDefault = "0"
        Me.txtData82.NnsErrValue = False
        Me.txtData82.NnsExitCheck = True
        Me.txtData82.NnsFormat = "0"
        Me.txtData82.NnsMaxByte = 3
        Me.txtData82.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData82.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData82.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData82.NnsMsg = ""
        Me.txtData82.NnsNextFocus = True
        Me.txtData82.NnsOnlyChar = ""
        Me.txtData82.NnsSelAll = True
        Me.txtData82.Nnsﾏｲﾅｽ = False
        Me.txtData82.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData82.Size = New System.Drawing.Size(40, 20)
        Me.txtData82.TabIndex = 81
        Me.txtData82.Text = "1"
        '
        'lblData81
        '
        Me.lblData81.BackColor = System.Drawing.Color.Thistle
        Me.lblData81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData81.Location = New System.Drawing.Point(4, 399)
        Me.lblData81.Name = "lblData81"
        Me.lblData81.Size = New System.Drawing.Size(40, 25)
        Me.lblData81.TabIndex = 199
        Me.lblData81.Text = "1"
        Me.lblData81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData81
        '
        Me.txtData81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData81.Location = New System.Drawing.Point(4, 424)
        Me.txtData81.MaxLength = 3
        Me.txtData81.Name = "txtData81"
        Me.txtData81.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData81.NnsDecimal = 0
        Me.txtData81.NnsDefault = "0"
        Me.txtData81.NnsErrValue = False
        Me.txtData81.NnsExitCheck = True
        Me.txtData81.NnsFormat = "0"
        Me.txtData81.NnsMaxByte = 3
        Me.txtData81.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData81.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData81.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData81.NnsMsg = ""
        Me.txtData81.NnsNextFocus = True
        Me.txtData81.NnsOnlyChar = ""
        Me.txtData81.NnsSelAll = True
        Me.txtData81.Nnsﾏｲﾅｽ = False
        Me.txtData81.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData81.Size = New System.Drawing.Size(40, 20)
        Me.txtData81.TabIndex = 80
        Me.txtData81.Text = "1"
        '
        'lblData90
        '
        Me.lblData90.BackColor = System.Drawing.Color.Thistle
        Me.lblData90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData90.Location = New System.Drawing.Point(362, 399)
        Me.lblData90.Name = "lblData90"
        Me.lblData90.Size = New System.Drawing.Size(40, 25)
        Me.lblData90.TabIndex = 197
        Me.lblData90.Text = "1"
        Me.lblData90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData90
        '
        Me.txtData90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData90.Location = New System.Drawing.Point(362, 424)
        Me.txtData90.MaxLength = 3
        Me.txtData90.Name = "txtData90"
        Me.txtData90.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData90.NnsDecimal = 0
        Me.txtData90.NnsDefault = "0"
        Me.txtData90.NnsErrValue = False
        Me.txtData90.NnsExitCheck = True
        Me.txtData90.NnsFormat = "0"
        Me.txtData90.NnsMaxByte = 3
        Me.txtData90.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData90.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData90.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData90.NnsMsg = ""
        Me.txtData90.NnsNextFocus = True
        Me.txtData90.NnsOnlyChar = ""
        Me.txtData90.NnsSelAll = True
        Me.txtData90.Nnsﾏｲﾅｽ = False
        Me.txtData90.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData90.Size = New System.Drawing.Size(40, 20)
        Me.txtData90.TabIndex = 89
        Me.txtData90.Text = "1"
        '
        'lblData89
        '
        Me.lblData89.BackColor = System.Drawing.Color.Thistle
        Me.lblData89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData89.Location = New System.Drawing.Point(322, 399)
        Me.lblData89.Name = "lblData89"
        Me.lblData89.Size = New System.Drawing.Size(40, 25)
        Me.lblData89.TabIndex = 195
        Me.lblData89.Text = "1"
        Me.lblData89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData89
        '
        Me.txtData89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData89.Location = New System.Drawing.Point(322, 424)
        Me.txtData89.MaxLength = 3
        Me.txtData89.Name = "txtData89"
        Me.txtData89.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData89.NnsDecimal = 0
        Me.txtData89.NnsDefault = "0"
        Me.txtData89.NnsErrValue = False
        Me.txtData89.NnsExitCheck = True
        Me.txtData89.NnsFormat = "0"
        Me.txtData89.NnsMaxByte = 3
        Me.txtData89.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData89.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData89.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData89.NnsMsg = ""
        Me.txtData89.NnsNextFocus = True
        Me.txtData89.NnsOnlyChar = ""
        Me.txtData89.NnsSelAll = True
        Me.txtData89.Nnsﾏｲﾅｽ = False
        Me.txtData89.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData89.Size = New System.Drawing.Size(40, 20)
        Me.txtData89.TabIndex = 88
        Me.txtData89.Text = "1"
        '
        'lblData88
        '
        Me.lblData88.BackColor = System.Drawing.Color.Thistle
        Me.lblData88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData88.Location = New System.Drawing.Point(282, 399)
        Me.lblData88.Name = "lblData88"
        Me.lblData88.Size = New System.Drawing.Size(40, 25)
        Me.lblData88.TabIndex = 193
        Me.lblData88.Text = "1"
        Me.lblData88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData88
        '
        Me.txtData88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData88.Location = New System.Drawing.Point(282, 424)
        Me.txtData88.MaxLength = 3
        Me.txtData88.Name = "txtData88"
        Me.txtData88.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData88.NnsDecimal = 0
        Me.txtData88.NnsDefault = "0"
        Me.txtData88.NnsErrValue = False
        Me.txtData88.NnsExitCheck = True
        Me.txtData88.NnsFormat = "0"
        Me.txtData88.NnsMaxByte = 3
        Me.txtData88.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData88.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData88.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData88.NnsMsg = ""
        Me.txtData88.NnsNextFocus = True
        Me.txtData88.NnsOnlyChar = ""
        Me.txtData88.NnsSelAll = True
        Me.txtData88.Nnsﾏｲﾅｽ = False
        Me.txtData88.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData88.Size = New System.Drawing.Size(40, 20)
        Me.txtData88.TabIndex = 87
        Me.txtData88.Text = "1"
        '
        'lblData87
        '
        Me.lblData87.BackColor = System.Drawing.Color.Thistle
        Me.lblData87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData87.Location = New System.Drawing.Point(242, 399)
        Me.lblData87.Name = "lblData87"
        Me.lblData87.Size = New System.Drawing.Size(40, 25)
        Me.lblData87.TabIndex = 191
        Me.lblData87.Text = "1"
        Me.lblData87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData87
        '
        Me.txtData87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData87.Location = New System.Drawing.Point(242, 424)
        Me.txtData87.MaxLength = 3
        Me.txtData87.Name = "txtData87"
        Me.txtData87.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData87.NnsDecimal = 0
        Me.txtData87.NnsDefault = "0"
        Me.txtData87.NnsErrValue = False
        Me.txtData87.NnsExitCheck = True
        Me.txtData87.NnsFormat = "0"
        Me.txtData87.NnsMaxByte = 3
        Me.txtData87.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData87.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData87.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData87.NnsMsg = ""
        Me.txtData87.NnsNextFocus = True
        Me.txtData87.NnsOnlyChar = ""
        Me.txtData87.NnsSelAll = True
        Me.txtData87.Nnsﾏｲﾅｽ = False
        Me.txtData87.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData87.Size = New System.Drawing.Size(40, 20)
        Me.txtData87.TabIndex = 86
        Me.txtData87.Text = "1"
        '
        'lblData86
        '
        Me.lblData86.BackColor = System.Drawing.Color.Thistle
        Me.lblData86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData86.Location = New System.Drawing.Point(202, 399)
        Me.lblData86.Name = "lblData86"
        Me.lblData86.Size = New System.Drawing.Size(40, 25)
        Me.lblData86.TabIndex = 189
        Me.lblData86.Text = "1"
        Me.lblData86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData86
        '
        Me.txtData86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData86.Location = New System.Drawing.Point(202, 424)
        Me.txtData86.MaxLength = 3
        Me.txtData86.Name = "txtData86"
        Me.txtData86.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData86.NnsDecimal = 0
        Me.txtData86.NnsDefault = "0"
        Me.txtData86.NnsErrValue = False
        Me.txtData86.NnsExitCheck = True
        Me.txtData86.NnsFormat = "0"
        Me.txtData86.NnsMaxByte = 3
        Me.txtData86.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData86.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData86.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData86.NnsMsg = ""
        Me.txtData86.NnsNextFocus = True
        Me.txtData86.NnsOnlyChar = ""
        Me.txtData86.NnsSelAll = True
        Me.txtData86.Nnsﾏｲﾅｽ = False
        Me.txtData86.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData86.Size = New System.Drawing.Size(40, 20)
        Me.txtData86.TabIndex = 85
        Me.txtData86.Text = "1"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(2, 126)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(102, 20)
        Me.Label108.TabIndex = 229
        Me.Label108.Text = "納品"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSIIRESU
        '
        Me.txtSIIRESU.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSIIRESU.Location = New System.Drawing.Point(2, 146)
        Me.txtSIIRESU.MaxLength = 4
        Me.txtSIIRESU.Name = "txtSIIRESU"
        Me.txtSIIRESU.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtSIIRESU.NnsDecimal = 0
        Me.txtSIIRESU.NnsDefault = "0"
        Me.txtSIIRESU.NnsErrValue = False
        Me.txtSIIRESU.NnsExitCheck = True
        Me.txtSIIRESU.NnsFormat = "0"
        Me.txtSIIRESU.NnsMaxByte = 4
        Me.txtSIIRESU.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSIIRESU.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSIIRESU.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtSIIRESU.NnsMsg = ""
        Me.txtSIIRESU.NnsNextFocus = True
        Me.txtSIIRESU.NnsOnlyChar = ""
        Me.txtSIIRESU.NnsSelAll = True
        Me.txtSIIRESU.Nnsﾏｲﾅｽ = False
        Me.txtSIIRESU.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSIIRESU.Size = New System.Drawing.Size(102, 34)
        Me.txtSIIRESU.TabIndex = 228
        Me.txtSIIRESU.TabStop = False
        Me.txtSIIRESU.Text = "123"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Lavender
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(716, 78)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(82, 20)
        Me.Label109.TabIndex = 231
        Me.Label109.Text = "発注数"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHACYUSUU
        '
        Me.txtHACYUSUU.Enabled = False
        Me.txtHACYUSUU.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHACYUSUU.Location = New System.Drawing.Point(716, 98)
        Me.txtHACYUSUU.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHACYUSUU.MaxLength = 3
        Me.txtHACYUSUU.Name = "txtHACYUSUU"
        Me.txtHACYUSUU.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtHACYUSUU.NnsDecimal = 0
        Me.txtHACYUSUU.NnsDefault = ""
        Me.txtHACYUSUU.NnsErrValue = False
        Me.txtHACYUSUU.NnsExitCheck = True
        Me.txtHACYUSUU.NnsFormat = ""
        Me.txtHACYUSUU.NnsMaxByte = 3
        Me.txtHACYUSUU.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtHACYUSUU.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHACYUSUU.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtHACYUSUU.NnsMsg = ""
        Me.txtHACYUSUU.NnsNextFocus = True
        Me.txtHACYUSUU.NnsOnlyChar = ""
        Me.txtHACYUSUU.NnsSelAll = True
        Me.txtHACYUSUU.Nnsﾏｲﾅｽ = False
        Me.txtHACYUSUU.ReadOnly = True
        Me.txtHACYUSUU.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtHACYUSUU.Size = New System.Drawing.Size(82, 22)
        Me.txtHACYUSUU.TabIndex = 230
        Me.txtHACYUSUU.TabStop = False
        Me.txtHACYUSUU.Text = "123"
        '
        'lblZAN
        '
        Me.lblZAN.BackColor = System.Drawing.Color.Gainsboro
        Me.lblZAN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZAN.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZAN.Location = New System.Drawing.Point(714, 146)
        Me.lblZAN.Name = "lblZAN"
        Me.lblZAN.Size = New System.Drawing.Size(84, 34)
        Me.lblZAN.TabIndex = 235
        Me.lblZAN.Text = "1234"
        Me.lblZAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
