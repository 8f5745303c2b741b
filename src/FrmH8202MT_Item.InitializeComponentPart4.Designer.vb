Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Partial Public Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'txtData70
        '
        Me.txtData70.NnsErrValue = False
        Me.txtData70.NnsExitCheck = True
        Me.txtData70.NnsFormat = "0"
        Me.txtData70.NnsMaxByte = 3
        Me.txtData70.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData70.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData70.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData70.NnsMsg = ""
        Me.txtData70.NnsNextFocus = True
        Me.txtData70.NnsOnlyChar = ""
        Me.txtData70.NnsSelAll = True
        Me.txtData70.Nnsﾏｲﾅｽ = False
        Me.txtData70.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData70.Size = New System.Drawing.Size(40, 20)
        Me.txtData70.TabIndex = 69
        Me.txtData70.Text = "1"
        '
        'lblData69
        '
        Me.lblData69.BackColor = System.Drawing.Color.Thistle
        Me.lblData69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData69.Location = New System.Drawing.Point(322, 347)
        Me.lblData69.Name = "lblData69"
        Me.lblData69.Size = New System.Drawing.Size(40, 25)
        Me.lblData69.TabIndex = 155
        Me.lblData69.Text = "1"
        Me.lblData69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData69
        '
        Me.txtData69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData69.Location = New System.Drawing.Point(322, 372)
        Me.txtData69.MaxLength = 3
        Me.txtData69.Name = "txtData69"
        Me.txtData69.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData69.NnsDecimal = 0
        Me.txtData69.NnsDefault = "0"
        Me.txtData69.NnsErrValue = False
        Me.txtData69.NnsExitCheck = True
        Me.txtData69.NnsFormat = "0"
        Me.txtData69.NnsMaxByte = 3
        Me.txtData69.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData69.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData69.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData69.NnsMsg = ""
        Me.txtData69.NnsNextFocus = True
        Me.txtData69.NnsOnlyChar = ""
        Me.txtData69.NnsSelAll = True
        Me.txtData69.Nnsﾏｲﾅｽ = False
        Me.txtData69.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData69.Size = New System.Drawing.Size(40, 20)
        Me.txtData69.TabIndex = 68
        Me.txtData69.Text = "1"
        '
        'lblData68
        '
        Me.lblData68.BackColor = System.Drawing.Color.Thistle
        Me.lblData68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData68.Location = New System.Drawing.Point(282, 347)
        Me.lblData68.Name = "lblData68"
        Me.lblData68.Size = New System.Drawing.Size(40, 25)
        Me.lblData68.TabIndex = 153
        Me.lblData68.Text = "1"
        Me.lblData68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData68
        '
        Me.txtData68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData68.Location = New System.Drawing.Point(282, 372)
        Me.txtData68.MaxLength = 3
        Me.txtData68.Name = "txtData68"
        Me.txtData68.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData68.NnsDecimal = 0
        Me.txtData68.NnsDefault = "0"
        Me.txtData68.NnsErrValue = False
        Me.txtData68.NnsExitCheck = True
        Me.txtData68.NnsFormat = "0"
        Me.txtData68.NnsMaxByte = 3
        Me.txtData68.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData68.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData68.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData68.NnsMsg = ""
        Me.txtData68.NnsNextFocus = True
        Me.txtData68.NnsOnlyChar = ""
        Me.txtData68.NnsSelAll = True
        Me.txtData68.Nnsﾏｲﾅｽ = False
        Me.txtData68.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData68.Size = New System.Drawing.Size(40, 20)
        Me.txtData68.TabIndex = 67
        Me.txtData68.Text = "1"
        '
        'lblData67
        '
        Me.lblData67.BackColor = System.Drawing.Color.Thistle
        Me.lblData67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData67.Location = New System.Drawing.Point(242, 347)
        Me.lblData67.Name = "lblData67"
        Me.lblData67.Size = New System.Drawing.Size(40, 25)
        Me.lblData67.TabIndex = 151
        Me.lblData67.Text = "1"
        Me.lblData67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData67
        '
        Me.txtData67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData67.Location = New System.Drawing.Point(242, 372)
        Me.txtData67.MaxLength = 3
        Me.txtData67.Name = "txtData67"
        Me.txtData67.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData67.NnsDecimal = 0
        Me.txtData67.NnsDefault = "0"
        Me.txtData67.NnsErrValue = False
        Me.txtData67.NnsExitCheck = True
        Me.txtData67.NnsFormat = "0"
        Me.txtData67.NnsMaxByte = 3
        Me.txtData67.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData67.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData67.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData67.NnsMsg = ""
        Me.txtData67.NnsNextFocus = True
        Me.txtData67.NnsOnlyChar = ""
        Me.txtData67.NnsSelAll = True
        Me.txtData67.Nnsﾏｲﾅｽ = False
        Me.txtData67.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData67.Size = New System.Drawing.Size(40, 20)
        Me.txtData67.TabIndex = 66
        Me.txtData67.Text = "1"
        '
        'lblData66
        '
        Me.lblData66.BackColor = System.Drawing.Color.Thistle
        Me.lblData66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData66.Location = New System.Drawing.Point(202, 347)
        Me.lblData66.Name = "lblData66"
        Me.lblData66.Size = New System.Drawing.Size(40, 25)
        Me.lblData66.TabIndex = 149
        Me.lblData66.Text = "1"
        Me.lblData66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData66
        '
        Me.txtData66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData66.Location = New System.Drawing.Point(202, 372)
        Me.txtData66.MaxLength = 3
        Me.txtData66.Name = "txtData66"
        Me.txtData66.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData66.NnsDecimal = 0
        Me.txtData66.NnsDefault = "0"
        Me.txtData66.NnsErrValue = False
        Me.txtData66.NnsExitCheck = True
        Me.txtData66.NnsFormat = "0"
        Me.txtData66.NnsMaxByte = 3
        Me.txtData66.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData66.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData66.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData66.NnsMsg = ""
        Me.txtData66.NnsNextFocus = True
        Me.txtData66.NnsOnlyChar = ""
        Me.txtData66.NnsSelAll = True
        Me.txtData66.Nnsﾏｲﾅｽ = False
        Me.txtData66.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData66.Size = New System.Drawing.Size(40, 20)
        Me.txtData66.TabIndex = 65
        Me.txtData66.Text = "1"
        '
        'lblData55
        '
        Me.lblData55.BackColor = System.Drawing.Color.Thistle
        Me.lblData55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData55.Location = New System.Drawing.Point(562, 296)
        Me.lblData55.Name = "lblData55"
        Me.lblData55.Size = New System.Drawing.Size(40, 25)
        Me.lblData55.TabIndex = 147
        Me.lblData55.Text = "1"
        Me.lblData55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData55
        '
        Me.txtData55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData55.Location = New System.Drawing.Point(562, 321)
        Me.txtData55.MaxLength = 3
        Me.txtData55.Name = "txtData55"
        Me.txtData55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData55.NnsDecimal = 0
        Me.txtData55.NnsDefault = "0"
        Me.txtData55.NnsErrValue = False
        Me.txtData55.NnsExitCheck = True
        Me.txtData55.NnsFormat = "0"
        Me.txtData55.NnsMaxByte = 3
        Me.txtData55.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData55.NnsMsg = ""
        Me.txtData55.NnsNextFocus = True
        Me.txtData55.NnsOnlyChar = ""
        Me.txtData55.NnsSelAll = True
        Me.txtData55.Nnsﾏｲﾅｽ = False
        Me.txtData55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData55.Size = New System.Drawing.Size(40, 20)
        Me.txtData55.TabIndex = 54
        Me.txtData55.Text = "1"
        '
        'lblData54
        '
        Me.lblData54.BackColor = System.Drawing.Color.Thistle
        Me.lblData54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData54.Location = New System.Drawing.Point(522, 296)
        Me.lblData54.Name = "lblData54"
        Me.lblData54.Size = New System.Drawing.Size(40, 25)
        Me.lblData54.TabIndex = 145
        Me.lblData54.Text = "1"
        Me.lblData54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData54
        '
        Me.txtData54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData54.Location = New System.Drawing.Point(522, 321)
        Me.txtData54.MaxLength = 3
        Me.txtData54.Name = "txtData54"
        Me.txtData54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData54.NnsDecimal = 0
        Me.txtData54.NnsDefault = "0"
        Me.txtData54.NnsErrValue = False
        Me.txtData54.NnsExitCheck = True
        Me.txtData54.NnsFormat = "0"
        Me.txtData54.NnsMaxByte = 3
        Me.txtData54.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData54.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData54.NnsMsg = ""
        Me.txtData54.NnsNextFocus = True
        Me.txtData54.NnsOnlyChar = ""
        Me.txtData54.NnsSelAll = True
        Me.txtData54.Nnsﾏｲﾅｽ = False
        Me.txtData54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData54.Size = New System.Drawing.Size(40, 20)
        Me.txtData54.TabIndex = 53
        Me.txtData54.Text = "1"
        '
        'lblData53
        '
        Me.lblData53.BackColor = System.Drawing.Color.Thistle
        Me.lblData53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData53.Location = New System.Drawing.Point(482, 296)
        Me.lblData53.Name = "lblData53"
        Me.lblData53.Size = New System.Drawing.Size(40, 25)
        Me.lblData53.TabIndex = 143
        Me.lblData53.Text = "1"
        Me.lblData53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData53
        '
        Me.txtData53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData53.Location = New System.Drawing.Point(482, 321)
        Me.txtData53.MaxLength = 3
        Me.txtData53.Name = "txtData53"
        Me.txtData53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData53.NnsDecimal = 0
        Me.txtData53.NnsDefault = "0"
        Me.txtData53.NnsErrValue = False
        Me.txtData53.NnsExitCheck = True
        Me.txtData53.NnsFormat = "0"
        Me.txtData53.NnsMaxByte = 3
        Me.txtData53.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData53.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData53.NnsMsg = ""
        Me.txtData53.NnsNextFocus = True
        Me.txtData53.NnsOnlyChar = ""
        Me.txtData53.NnsSelAll = True
        Me.txtData53.Nnsﾏｲﾅｽ = False
        Me.txtData53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData53.Size = New System.Drawing.Size(40, 20)
        Me.txtData53.TabIndex = 52
        Me.txtData53.Text = "1"
        '
        'lblData52
        '
        Me.lblData52.BackColor = System.Drawing.Color.Thistle
        Me.lblData52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData52.Location = New System.Drawing.Point(442, 296)
        Me.lblData52.Name = "lblData52"
        Me.lblData52.Size = New System.Drawing.Size(40, 25)
        Me.lblData52.TabIndex = 141
        Me.lblData52.Text = "1"
        Me.lblData52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData52
        '
        Me.txtData52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData52.Location = New System.Drawing.Point(442, 321)
        Me.txtData52.MaxLength = 3
        Me.txtData52.Name = "txtData52"
        Me.txtData52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData52.NnsDecimal = 0
        Me.txtData52.NnsDefault = "0"
        Me.txtData52.NnsErrValue = False
        Me.txtData52.NnsExitCheck = True
        Me.txtData52.NnsFormat = "0"
        Me.txtData52.NnsMaxByte = 3
        Me.txtData52.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData52.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData52.NnsMsg = ""
        Me.txtData52.NnsNextFocus = True
        Me.txtData52.NnsOnlyChar = ""
        Me.txtData52.NnsSelAll = True
        Me.txtData52.Nnsﾏｲﾅｽ = False
        Me.txtData52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData52.Size = New System.Drawing.Size(40, 20)
        Me.txtData52.TabIndex = 51
        Me.txtData52.Text = "1"
        '
        'lblData51
        '
        Me.lblData51.BackColor = System.Drawing.Color.Thistle
        Me.lblData51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData51.Location = New System.Drawing.Point(402, 296)
        Me.lblData51.Name = "lblData51"
        Me.lblData51.Size = New System.Drawing.Size(40, 25)
        Me.lblData51.TabIndex = 139
        Me.lblData51.Text = "1"
        Me.lblData51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData51
        '
        Me.txtData51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData51.Location = New System.Drawing.Point(402, 321)
        Me.txtData51.MaxLength = 3
        Me.txtData51.Name = "txtData51"
        Me.txtData51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData51.NnsDecimal = 0
        Me.txtData51.NnsDefault = "0"
        Me.txtData51.NnsErrValue = False
        Me.txtData51.NnsExitCheck = True
        Me.txtData51.NnsFormat = "0"
        Me.txtData51.NnsMaxByte = 3
        Me.txtData51.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData51.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData51.NnsMsg = ""
        Me.txtData51.NnsNextFocus = True
        Me.txtData51.NnsOnlyChar = ""
        Me.txtData51.NnsSelAll = True
        Me.txtData51.Nnsﾏｲﾅｽ = False
        Me.txtData51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData51.Size = New System.Drawing.Size(40, 20)
        Me.txtData51.TabIndex = 50
        Me.txtData51.Text = "1"
        '
        'lblData60
        '
        Me.lblData60.BackColor = System.Drawing.Color.Thistle
        Me.lblData60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData60.Location = New System.Drawing.Point(760, 296)
        Me.lblData60.Name = "lblData60"
        Me.lblData60.Size = New System.Drawing.Size(40, 25)
        Me.lblData60.TabIndex = 137
        Me.lblData60.Text = "1"
        Me.lblData60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData60
        '
        Me.txtData60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData60.Location = New System.Drawing.Point(760, 321)
        Me.txtData60.MaxLength = 3
        Me.txtData60.Name = "txtData60"
        Me.txtData60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData60.NnsDecimal = 0
        Me.txtData60.NnsDefault = "0"
        Me.txtData60.NnsErrValue = False
        Me.txtData60.NnsExitCheck = True
        Me.txtData60.NnsFormat = "0"
        Me.txtData60.NnsMaxByte = 3
        Me.txtData60.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData60.NnsMsg = ""
        Me.txtData60.NnsNextFocus = True
        Me.txtData60.NnsOnlyChar = ""
        Me.txtData60.NnsSelAll = True
        Me.txtData60.Nnsﾏｲﾅｽ = False
        Me.txtData60.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData60.Size = New System.Drawing.Size(40, 20)
        Me.txtData60.TabIndex = 59
        Me.txtData60.Text = "1"
        '
        'lblData59
        '
        Me.lblData59.BackColor = System.Drawing.Color.Thistle
        Me.lblData59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData59.Location = New System.Drawing.Point(720, 296)
        Me.lblData59.Name = "lblData59"
        Me.lblData59.Size = New System.Drawing.Size(40, 25)
        Me.lblData59.TabIndex = 135
        Me.lblData59.Text = "1"
        Me.lblData59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData59
        '
        Me.txtData59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData59.Location = New System.Drawing.Point(720, 321)
        Me.txtData59.MaxLength = 3
        Me.txtData59.Name = "txtData59"
        Me.txtData59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData59.NnsDecimal = 0
        Me.txtData59.NnsDefault = "0"
        Me.txtData59.NnsErrValue = False
        Me.txtData59.NnsExitCheck = True
        Me.txtData59.NnsFormat = "0"
        Me.txtData59.NnsMaxByte = 3
        Me.txtData59.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData59.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData59.NnsMsg = ""
        Me.txtData59.NnsNextFocus = True
        Me.txtData59.NnsOnlyChar = ""
        Me.txtData59.NnsSelAll = True
        Me.txtData59.Nnsﾏｲﾅｽ = False
        Me.txtData59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData59.Size = New System.Drawing.Size(40, 20)
        Me.txtData59.TabIndex = 58
        Me.txtData59.Text = "1"
        '
        'lblData58
        '
        Me.lblData58.BackColor = System.Drawing.Color.Thistle
        Me.lblData58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData58.Location = New System.Drawing.Point(680, 296)
        Me.lblData58.Name = "lblData58"
        Me.lblData58.Size = New System.Drawing.Size(40, 25)
        Me.lblData58.TabIndex = 133
        Me.lblData58.Text = "1"
        Me.lblData58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData58
        '
        Me.txtData58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData58.Location = New System.Drawing.Point(680, 321)
        Me.txtData58.MaxLength = 3
        Me.txtData58.Name = "txtData58"
        Me.txtData58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData58.NnsDecimal = 0
        Me.txtData58.NnsDefault = "0"
        Me.txtData58.NnsErrValue = False
        Me.txtData58.NnsExitCheck = True
        Me.txtData58.NnsFormat = "0"
        Me.txtData58.NnsMaxByte = 3
        Me.txtData58.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData58.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData58.NnsMsg = ""
        Me.txtData58.NnsNextFocus = True
        Me.txtData58.NnsOnlyChar = ""
        Me.txtData58.NnsSelAll = True
        Me.txtData58.Nnsﾏｲﾅｽ = False
        Me.txtData58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData58.Size = New System.Drawing.Size(40, 20)
        Me.txtData58.TabIndex = 57
        Me.txtData58.Text = "1"
        '
        'lblData57
        '
        Me.lblData57.BackColor = System.Drawing.Color.Thistle
        Me.lblData57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData57.Location = New System.Drawing.Point(640, 296)
        Me.lblData57.Name = "lblData57"
        Me.lblData57.Size = New System.Drawing.Size(40, 25)
        Me.lblData57.TabIndex = 131
        Me.lblData57.Text = "1"
        Me.lblData57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData57
        '
        Me.txtData57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData57.Location = New System.Drawing.Point(640, 321)
        Me.txtData57.MaxLength = 3
        Me.txtData57.Name = "txtData57"
        Me.txtData57.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData57.NnsDecimal = 0
        Me.txtData57.NnsDefault = "0"
        Me.txtData57.NnsErrValue = False
        Me.txtData57.NnsExitCheck = True
        Me.txtData57.NnsFormat = "0"
        Me.txtData57.NnsMaxByte = 3
        Me.txtData57.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData57.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData57.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData57.NnsMsg = ""
        Me.txtData57.NnsNextFocus = True
        Me.txtData57.NnsOnlyChar = ""
        Me.txtData57.NnsSelAll = True
        Me.txtData57.Nnsﾏｲﾅｽ = False
        Me.txtData57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData57.Size = New System.Drawing.Size(40, 20)
        Me.txtData57.TabIndex = 56
        Me.txtData57.Text = "1"
        '
        'lblData56
        '
        Me.lblData56.BackColor = System.Drawing.Color.Thistle
        Me.lblData56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData56.Location = New System.Drawing.Point(600, 296)
        Me.lblData56.Name = "lblData56"
        Me.lblData56.Size = New System.Drawing.Size(40, 25)
        Me.lblData56.TabIndex = 129
        Me.lblData56.Text = "1"
        Me.lblData56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData56
        '
        Me.txtData56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData56.Location = New System.Drawing.Point(600, 321)
        Me.txtData56.MaxLength = 3
        Me.txtData56.Name = "txtData56"
        Me.txtData56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData56.NnsDecimal = 0
        Me.txtData56.NnsDefault = "0"
        Me.txtData56.NnsErrValue = False
        Me.txtData56.NnsExitCheck = True
        Me.txtData56.NnsFormat = "0"
        Me.txtData56.NnsMaxByte = 3
        Me.txtData56.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData56.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData56.NnsMsg = ""
        Me.txtData56.NnsNextFocus = True
        Me.txtData56.NnsOnlyChar = ""
        Me.txtData56.NnsSelAll = True
        Me.txtData56.Nnsﾏｲﾅｽ = False
        Me.txtData56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData56.Size = New System.Drawing.Size(40, 20)
        Me.txtData56.TabIndex = 55
        Me.txtData56.Text = "1"
        '
        'lblData45
        '
        Me.lblData45.BackColor = System.Drawing.Color.Thistle
        Me.lblData45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData45.Location = New System.Drawing.Point(164, 296)
        Me.lblData45.Name = "lblData45"
        Me.lblData45.Size = New System.Drawing.Size(40, 25)
        Me.lblData45.TabIndex = 127
        Me.lblData45.Text = "1"
        Me.lblData45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData45
        '
        Me.txtData45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData45.Location = New System.Drawing.Point(164, 321)
        Me.txtData45.MaxLength = 3
        Me.txtData45.Name = "txtData45"
        Me.txtData45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData45.NnsDecimal = 0
        Me.txtData45.NnsDefault = "0"
        Me.txtData45.NnsErrValue = False
        Me.txtData45.NnsExitCheck = True
        Me.txtData45.NnsFormat = "0"
        Me.txtData45.NnsMaxByte = 3
        Me.txtData45.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData45.NnsMsg = ""
        Me.txtData45.NnsNextFocus = True
        Me.txtData45.NnsOnlyChar = ""
        Me.txtData45.NnsSelAll = True
        Me.txtData45.Nnsﾏｲﾅｽ = False
        Me.txtData45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData45.Size = New System.Drawing.Size(40, 20)
        Me.txtData45.TabIndex = 44
        Me.txtData45.Text = "1"
        '
        'lblData44
        '
        Me.lblData44.BackColor = System.Drawing.Color.Thistle
        Me.lblData44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData44.Location = New System.Drawing.Point(124, 296)
        Me.lblData44.Name = "lblData44"
        Me.lblData44.Size = New System.Drawing.Size(40, 25)
        Me.lblData44.TabIndex = 125
        Me.lblData44.Text = "1"
        Me.lblData44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData44
        '
        Me.txtData44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData44.Location = New System.Drawing.Point(124, 321)
        Me.txtData44.MaxLength = 3
        Me.txtData44.Name = "txtData44"
        Me.txtData44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData44.NnsDecimal = 0
        Me.txtData44.NnsDefault = "0"
        Me.txtData44.NnsErrValue = False
        Me.txtData44.NnsExitCheck = True
        Me.txtData44.NnsFormat = "0"
        Me.txtData44.NnsMaxByte = 3
        Me.txtData44.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData44.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData44.NnsMsg = ""
        Me.txtData44.NnsNextFocus = True
        Me.txtData44.NnsOnlyChar = ""
        Me.txtData44.NnsSelAll = True
        Me.txtData44.Nnsﾏｲﾅｽ = False
        Me.txtData44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData44.Size = New System.Drawing.Size(40, 20)
        Me.txtData44.TabIndex = 43
        Me.txtData44.Text = "1"
        '
        'lblData43
        '
        Me.lblData43.BackColor = System.Drawing.Color.Thistle
        Me.lblData43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData43.Location = New System.Drawing.Point(84, 296)
        Me.lblData43.Name = "lblData43"
        Me.lblData43.Size = New System.Drawing.Size(40, 25)
        Me.lblData43.TabIndex = 123
        Me.lblData43.Text = "1"
        Me.lblData43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData43
        '
        Me.txtData43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData43.Location = New System.Drawing.Point(84, 321)
        Me.txtData43.MaxLength = 3
        Me.txtData43.Name = "txtData43"
        Me.txtData43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData43.NnsDecimal = 0
        Me.txtData43.NnsDefault = "0"
        Me.txtData43.NnsErrValue = False
        Me.txtData43.NnsExitCheck = True
        Me.txtData43.NnsFormat = "0"
        Me.txtData43.NnsMaxByte = 3
        Me.txtData43.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData43.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData43.NnsMsg = ""
        Me.txtData43.NnsNextFocus = True
        Me.txtData43.NnsOnlyChar = ""
        Me.txtData43.NnsSelAll = True
        Me.txtData43.Nnsﾏｲﾅｽ = False
        Me.txtData43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData43.Size = New System.Drawing.Size(40, 20)
        Me.txtData43.TabIndex = 42
        Me.txtData43.Text = "1"
        '
        'lblData42
        '
        Me.lblData42.BackColor = System.Drawing.Color.Thistle
        Me.lblData42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData42.Location = New System.Drawing.Point(44, 296)
        Me.lblData42.Name = "lblData42"
        Me.lblData42.Size = New System.Drawing.Size(40, 25)
        Me.lblData42.TabIndex = 121
        Me.lblData42.Text = "1"
        Me.lblData42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData42
        '
        Me.txtData42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData42.Location = New System.Drawing.Point(44, 321)
        Me.txtData42.MaxLength = 3
        Me.txtData42.Name = "txtData42"
        Me.txtData42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData42.NnsDecimal = 0
        Me.txtData42.NnsDefault = "0"
        Me.txtData42.NnsErrValue = False
        Me.txtData42.NnsExitCheck = True
        Me.txtData42.NnsFormat = "0"
        Me.txtData42.NnsMaxByte = 3
        Me.txtData42.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData42.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData42.NnsMsg = ""
        Me.txtData42.NnsNextFocus = True
        Me.txtData42.NnsOnlyChar = ""
        Me.txtData42.NnsSelAll = True
        Me.txtData42.Nnsﾏｲﾅｽ = False
        Me.txtData42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData42.Size = New System.Drawing.Size(40, 20)
        Me.txtData42.TabIndex = 41
        Me.txtData42.Text = "1"
        '
        'lblData41
        '
        Me.lblData41.BackColor = System.Drawing.Color.Thistle
        Me.lblData41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData41.Location = New System.Drawing.Point(4, 296)
        Me.lblData41.Name = "lblData41"
        Me.lblData41.Size = New System.Drawing.Size(40, 25)
        Me.lblData41.TabIndex = 119
        Me.lblData41.Text = "1"
        Me.lblData41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData41
        '
        Me.txtData41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData41.Location = New System.Drawing.Point(4, 321)
        Me.txtData41.MaxLength = 3
        Me.txtData41.Name = "txtData41"
        Me.txtData41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData41.NnsDecimal = 0
        Me.txtData41.NnsDefault = "0"
        Me.txtData41.NnsErrValue = False
        Me.txtData41.NnsExitCheck = True
        Me.txtData41.NnsFormat = "0"
        Me.txtData41.NnsMaxByte = 3
        Me.txtData41.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData41.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData41.NnsMsg = ""
        Me.txtData41.NnsNextFocus = True
        Me.txtData41.NnsOnlyChar = ""
        Me.txtData41.NnsSelAll = True
        Me.txtData41.Nnsﾏｲﾅｽ = False
        Me.txtData41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData41.Size = New System.Drawing.Size(40, 20)
        Me.txtData41.TabIndex = 40
        Me.txtData41.Text = "1"
        '
        'lblData50
        '
        Me.lblData50.BackColor = System.Drawing.Color.Thistle
        Me.lblData50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData50.Location = New System.Drawing.Point(362, 296)
        Me.lblData50.Name = "lblData50"
        Me.lblData50.Size = New System.Drawing.Size(40, 25)
        Me.lblData50.TabIndex = 117
        Me.lblData50.Text = "1"
        Me.lblData50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData50
        '
        Me.txtData50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData50.Location = New System.Drawing.Point(362, 321)
        Me.txtData50.MaxLength = 3
        Me.txtData50.Name = "txtData50"
        Me.txtData50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData50.NnsDecimal = 0
        Me.txtData50.NnsDefault = "0"
        Me.txtData50.NnsErrValue = False
        Me.txtData50.NnsExitCheck = True
        Me.txtData50.NnsFormat = "0"
        Me.txtData50.NnsMaxByte = 3
        Me.txtData50.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData50.NnsMsg = ""
        Me.txtData50.NnsNextFocus = True
        Me.txtData50.NnsOnlyChar = ""
        Me.txtData50.NnsSelAll = True
        Me.txtData50.Nnsﾏｲﾅｽ = False
        Me.txtData50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData50.Size = New System.Drawing.Size(40, 20)
        Me.txtData50.TabIndex = 49
        Me.txtData50.Text = "1"
        '
        'lblData49
        '
        Me.lblData49.BackColor = System.Drawing.Color.Thistle
        Me.lblData49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData49.Location = New System.Drawing.Point(322, 296)
        Me.lblData49.Name = "lblData49"
        Me.lblData49.Size = New System.Drawing.Size(40, 25)
        Me.lblData49.TabIndex = 115
        Me.lblData49.Text = "1"
        Me.lblData49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData49
        '
        Me.txtData49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData49.Location = New System.Drawing.Point(322, 321)
        Me.txtData49.MaxLength = 3
        Me.txtData49.Name = "txtData49"
        Me.txtData49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData49.NnsDecimal = 0
        Me.txtData49.NnsDefault = "0"
        Me.txtData49.NnsErrValue = False
        Me.txtData49.NnsExitCheck = True
        Me.txtData49.NnsFormat = "0"
        Me.txtData49.NnsMaxByte = 3
        Me.txtData49.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData49.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData49.NnsMsg = ""
        Me.txtData49.NnsNextFocus = True
        Me.txtData49.NnsOnlyChar = ""
        Me.txtData49.NnsSelAll = True
        Me.txtData49.Nnsﾏｲﾅｽ = False
        Me.txtData49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData49.Size = New System.Drawing.Size(40, 20)
        Me.txtData49.TabIndex = 48
        Me.txtData49.Text = "1"
        '
        'lblData48
        '
        Me.lblData48.BackColor = System.Drawing.Color.Thistle
        Me.lblData48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData48.Location = New System.Drawing.Point(282, 296)
        Me.lblData48.Name = "lblData48"
        Me.lblData48.Size = New System.Drawing.Size(40, 25)
        Me.lblData48.TabIndex = 113
        Me.lblData48.Text = "1"
        Me.lblData48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData48
        '
        Me.txtData48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData48.Location = New System.Drawing.Point(282, 321)
        Me.txtData48.MaxLength = 3
        Me.txtData48.Name = "txtData48"
        Me.txtData48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData48.NnsDecimal = 0
        Me.txtData48.NnsDefault = "0"
        Me.txtData48.NnsErrValue = False
        Me.txtData48.NnsExitCheck = True
        Me.txtData48.NnsFormat = "0"
        Me.txtData48.NnsMaxByte = 3
        Me.txtData48.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData48.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData48.NnsMsg = ""
        Me.txtData48.NnsNextFocus = True
        Me.txtData48.NnsOnlyChar = ""
        Me.txtData48.NnsSelAll = True
        Me.txtData48.Nnsﾏｲﾅｽ = False
        Me.txtData48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData48.Size = New System.Drawing.Size(40, 20)
        Me.txtData48.TabIndex = 47
        Me.txtData48.Text = "1"
        '
        'lblData47
        '
        Me.lblData47.BackColor = System.Drawing.Color.Thistle
        Me.lblData47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData47.Location = New System.Drawing.Point(242, 296)
        Me.lblData47.Name = "lblData47"
        Me.lblData47.Size = New System.Drawing.Size(40, 25)
        Me.lblData47.TabIndex = 111
        Me.lblData47.Text = "1"
        Me.lblData47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData47
        '
        Me.txtData47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData47.Location = New System.Drawing.Point(242, 321)
        Me.txtData47.MaxLength = 3
        Me.txtData47.Name = "txtData47"
        Me.txtData47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData47.NnsDecimal = 0
        Me.txtData47.NnsDefault = "0"
    End Sub

End Class
