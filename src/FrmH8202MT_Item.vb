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
        Me.txtData70.WelvolorErrValue = False
        Me.txtData70.WelvolorExitCheck = True
        Me.txtData70.WelvolorFormat = "0"
        Me.txtData70.WelvolorMaxByte = 3
        Me.txtData70.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData70.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData70.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData70.WelvolorMsg = ""
        Me.txtData70.WelvolorNextFocus = True
        Me.txtData70.WelvolorOnlyChar = ""
        Me.txtData70.WelvolorSelAll = True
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
        Me.txtData69.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData69.WelvolorDecimal = 0
        Me.txtData69.WelvolorDefault = "0"
        Me.txtData69.WelvolorErrValue = False
        Me.txtData69.WelvolorExitCheck = True
        Me.txtData69.WelvolorFormat = "0"
        Me.txtData69.WelvolorMaxByte = 3
        Me.txtData69.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData69.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData69.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData69.WelvolorMsg = ""
        Me.txtData69.WelvolorNextFocus = True
        Me.txtData69.WelvolorOnlyChar = ""
        Me.txtData69.WelvolorSelAll = True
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
        Me.txtData68.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData68.WelvolorDecimal = 0
        Me.txtData68.WelvolorDefault = "0"
        Me.txtData68.WelvolorErrValue = False
        Me.txtData68.WelvolorExitCheck = True
        Me.txtData68.WelvolorFormat = "0"
        Me.txtData68.WelvolorMaxByte = 3
        Me.txtData68.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData68.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData68.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData68.WelvolorMsg = ""
        Me.txtData68.WelvolorNextFocus = True
        Me.txtData68.WelvolorOnlyChar = ""
        Me.txtData68.WelvolorSelAll = True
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
        Me.txtData67.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData67.WelvolorDecimal = 0
        Me.txtData67.WelvolorDefault = "0"
        Me.txtData67.WelvolorErrValue = False
        Me.txtData67.WelvolorExitCheck = True
        Me.txtData67.WelvolorFormat = "0"
        Me.txtData67.WelvolorMaxByte = 3
        Me.txtData67.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData67.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData67.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData67.WelvolorMsg = ""
        Me.txtData67.WelvolorNextFocus = True
        Me.txtData67.WelvolorOnlyChar = ""
        Me.txtData67.WelvolorSelAll = True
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
        Me.txtData66.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData66.WelvolorDecimal = 0
        Me.txtData66.WelvolorDefault = "0"
        Me.txtData66.WelvolorErrValue = False
        Me.txtData66.WelvolorExitCheck = True
        Me.txtData66.WelvolorFormat = "0"
        Me.txtData66.WelvolorMaxByte = 3
        Me.txtData66.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData66.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData66.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData66.WelvolorMsg = ""
        Me.txtData66.WelvolorNextFocus = True
        Me.txtData66.WelvolorOnlyChar = ""
        Me.txtData66.WelvolorSelAll = True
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
        Me.txtData55.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData55.WelvolorDecimal = 0
        Me.txtData55.WelvolorDefault = "0"
        Me.txtData55.WelvolorErrValue = False
        Me.txtData55.WelvolorExitCheck = True
        Me.txtData55.WelvolorFormat = "0"
        Me.txtData55.WelvolorMaxByte = 3
        Me.txtData55.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData55.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData55.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData55.WelvolorMsg = ""
        Me.txtData55.WelvolorNextFocus = True
        Me.txtData55.WelvolorOnlyChar = ""
        Me.txtData55.WelvolorSelAll = True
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
        Me.txtData54.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData54.WelvolorDecimal = 0
        Me.txtData54.WelvolorDefault = "0"
        Me.txtData54.WelvolorErrValue = False
        Me.txtData54.WelvolorExitCheck = True
        Me.txtData54.WelvolorFormat = "0"
        Me.txtData54.WelvolorMaxByte = 3
        Me.txtData54.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData54.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData54.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData54.WelvolorMsg = ""
        Me.txtData54.WelvolorNextFocus = True
        Me.txtData54.WelvolorOnlyChar = ""
        Me.txtData54.WelvolorSelAll = True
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
        Me.txtData53.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData53.WelvolorDecimal = 0
        Me.txtData53.WelvolorDefault = "0"
        Me.txtData53.WelvolorErrValue = False
        Me.txtData53.WelvolorExitCheck = True
        Me.txtData53.WelvolorFormat = "0"
        Me.txtData53.WelvolorMaxByte = 3
        Me.txtData53.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData53.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData53.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData53.WelvolorMsg = ""
        Me.txtData53.WelvolorNextFocus = True
        Me.txtData53.WelvolorOnlyChar = ""
        Me.txtData53.WelvolorSelAll = True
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
        Me.txtData52.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData52.WelvolorDecimal = 0
        Me.txtData52.WelvolorDefault = "0"
        Me.txtData52.WelvolorErrValue = False
        Me.txtData52.WelvolorExitCheck = True
        Me.txtData52.WelvolorFormat = "0"
        Me.txtData52.WelvolorMaxByte = 3
        Me.txtData52.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData52.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData52.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData52.WelvolorMsg = ""
        Me.txtData52.WelvolorNextFocus = True
        Me.txtData52.WelvolorOnlyChar = ""
        Me.txtData52.WelvolorSelAll = True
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
        Me.txtData51.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData51.WelvolorDecimal = 0
        Me.txtData51.WelvolorDefault = "0"
        Me.txtData51.WelvolorErrValue = False
        Me.txtData51.WelvolorExitCheck = True
        Me.txtData51.WelvolorFormat = "0"
        Me.txtData51.WelvolorMaxByte = 3
        Me.txtData51.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData51.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData51.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData51.WelvolorMsg = ""
        Me.txtData51.WelvolorNextFocus = True
        Me.txtData51.WelvolorOnlyChar = ""
        Me.txtData51.WelvolorSelAll = True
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
        Me.txtData60.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData60.WelvolorDecimal = 0
        Me.txtData60.WelvolorDefault = "0"
        Me.txtData60.WelvolorErrValue = False
        Me.txtData60.WelvolorExitCheck = True
        Me.txtData60.WelvolorFormat = "0"
        Me.txtData60.WelvolorMaxByte = 3
        Me.txtData60.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData60.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData60.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData60.WelvolorMsg = ""
        Me.txtData60.WelvolorNextFocus = True
        Me.txtData60.WelvolorOnlyChar = ""
        Me.txtData60.WelvolorSelAll = True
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
        Me.txtData59.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData59.WelvolorDecimal = 0
        Me.txtData59.WelvolorDefault = "0"
        Me.txtData59.WelvolorErrValue = False
        Me.txtData59.WelvolorExitCheck = True
        Me.txtData59.WelvolorFormat = "0"
        Me.txtData59.WelvolorMaxByte = 3
        Me.txtData59.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData59.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData59.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData59.WelvolorMsg = ""
        Me.txtData59.WelvolorNextFocus = True
        Me.txtData59.WelvolorOnlyChar = ""
        Me.txtData59.WelvolorSelAll = True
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
        Me.txtData58.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData58.WelvolorDecimal = 0
        Me.txtData58.WelvolorDefault = "0"
        Me.txtData58.WelvolorErrValue = False
        Me.txtData58.WelvolorExitCheck = True
        Me.txtData58.WelvolorFormat = "0"
        Me.txtData58.WelvolorMaxByte = 3
        Me.txtData58.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData58.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData58.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData58.WelvolorMsg = ""
        Me.txtData58.WelvolorNextFocus = True
        Me.txtData58.WelvolorOnlyChar = ""
        Me.txtData58.WelvolorSelAll = True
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
        Me.txtData57.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData57.WelvolorDecimal = 0
        Me.txtData57.WelvolorDefault = "0"
        Me.txtData57.WelvolorErrValue = False
        Me.txtData57.WelvolorExitCheck = True
        Me.txtData57.WelvolorFormat = "0"
        Me.txtData57.WelvolorMaxByte = 3
        Me.txtData57.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData57.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData57.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData57.WelvolorMsg = ""
        Me.txtData57.WelvolorNextFocus = True
        Me.txtData57.WelvolorOnlyChar = ""
        Me.txtData57.WelvolorSelAll = True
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
        Me.txtData56.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData56.WelvolorDecimal = 0
        Me.txtData56.WelvolorDefault = "0"
        Me.txtData56.WelvolorErrValue = False
        Me.txtData56.WelvolorExitCheck = True
        Me.txtData56.WelvolorFormat = "0"
        Me.txtData56.WelvolorMaxByte = 3
        Me.txtData56.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData56.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData56.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData56.WelvolorMsg = ""
        Me.txtData56.WelvolorNextFocus = True
        Me.txtData56.WelvolorOnlyChar = ""
        Me.txtData56.WelvolorSelAll = True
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
        Me.txtData45.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData45.WelvolorDecimal = 0
        Me.txtData45.WelvolorDefault = "0"
        Me.txtData45.WelvolorErrValue = False
        Me.txtData45.WelvolorExitCheck = True
        Me.txtData45.WelvolorFormat = "0"
        Me.txtData45.WelvolorMaxByte = 3
        Me.txtData45.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData45.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData45.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData45.WelvolorMsg = ""
        Me.txtData45.WelvolorNextFocus = True
        Me.txtData45.WelvolorOnlyChar = ""
        Me.txtData45.WelvolorSelAll = True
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
        Me.txtData44.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData44.WelvolorDecimal = 0
        Me.txtData44.WelvolorDefault = "0"
        Me.txtData44.WelvolorErrValue = False
        Me.txtData44.WelvolorExitCheck = True
        Me.txtData44.WelvolorFormat = "0"
        Me.txtData44.WelvolorMaxByte = 3
        Me.txtData44.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData44.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData44.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData44.WelvolorMsg = ""
        Me.txtData44.WelvolorNextFocus = True
        Me.txtData44.WelvolorOnlyChar = ""
        Me.txtData44.WelvolorSelAll = True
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
        Me.txtData43.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData43.WelvolorDecimal = 0
        Me.txtData43.WelvolorDefault = "0"
        Me.txtData43.WelvolorErrValue = False
        Me.txtData43.WelvolorExitCheck = True
        Me.txtData43.WelvolorFormat = "0"
        Me.txtData43.WelvolorMaxByte = 3
        Me.txtData43.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData43.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData43.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData43.WelvolorMsg = ""
        Me.txtData43.WelvolorNextFocus = True
        Me.txtData43.WelvolorOnlyChar = ""
        Me.txtData43.WelvolorSelAll = True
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
        Me.txtData42.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData42.WelvolorDecimal = 0
        Me.txtData42.WelvolorDefault = "0"
        Me.txtData42.WelvolorErrValue = False
        Me.txtData42.WelvolorExitCheck = True
        Me.txtData42.WelvolorFormat = "0"
        Me.txtData42.WelvolorMaxByte = 3
        Me.txtData42.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData42.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData42.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData42.WelvolorMsg = ""
        Me.txtData42.WelvolorNextFocus = True
        Me.txtData42.WelvolorOnlyChar = ""
        Me.txtData42.WelvolorSelAll = True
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
        Me.txtData41.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData41.WelvolorDecimal = 0
        Me.txtData41.WelvolorDefault = "0"
        Me.txtData41.WelvolorErrValue = False
        Me.txtData41.WelvolorExitCheck = True
        Me.txtData41.WelvolorFormat = "0"
        Me.txtData41.WelvolorMaxByte = 3
        Me.txtData41.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData41.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData41.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData41.WelvolorMsg = ""
        Me.txtData41.WelvolorNextFocus = True
        Me.txtData41.WelvolorOnlyChar = ""
        Me.txtData41.WelvolorSelAll = True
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
        Me.txtData50.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData50.WelvolorDecimal = 0
        Me.txtData50.WelvolorDefault = "0"
        Me.txtData50.WelvolorErrValue = False
        Me.txtData50.WelvolorExitCheck = True
        Me.txtData50.WelvolorFormat = "0"
        Me.txtData50.WelvolorMaxByte = 3
        Me.txtData50.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData50.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData50.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData50.WelvolorMsg = ""
        Me.txtData50.WelvolorNextFocus = True
        Me.txtData50.WelvolorOnlyChar = ""
        Me.txtData50.WelvolorSelAll = True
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
        Me.txtData49.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData49.WelvolorDecimal = 0
        Me.txtData49.WelvolorDefault = "0"
        Me.txtData49.WelvolorErrValue = False
        Me.txtData49.WelvolorExitCheck = True
        Me.txtData49.WelvolorFormat = "0"
        Me.txtData49.WelvolorMaxByte = 3
        Me.txtData49.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData49.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData49.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData49.WelvolorMsg = ""
        Me.txtData49.WelvolorNextFocus = True
        Me.txtData49.WelvolorOnlyChar = ""
        Me.txtData49.WelvolorSelAll = True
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
        Me.txtData48.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData48.WelvolorDecimal = 0
        Me.txtData48.WelvolorDefault = "0"
        Me.txtData48.WelvolorErrValue = False
        Me.txtData48.WelvolorExitCheck = True
        Me.txtData48.WelvolorFormat = "0"
        Me.txtData48.WelvolorMaxByte = 3
        Me.txtData48.WelvolorMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData48.WelvolorMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData48.WelvolorMode = WelvolorTextBox.WelvolorTextBox.USE_MODE.FullNumber
        Me.txtData48.WelvolorMsg = ""
        Me.txtData48.WelvolorNextFocus = True
        Me.txtData48.WelvolorOnlyChar = ""
        Me.txtData48.WelvolorSelAll = True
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
        Me.txtData47.WelvolorCharMode = WelvolorTextBox.WelvolorTextBox.CHAR_MODE.文字入力可
        Me.txtData47.WelvolorDecimal = 0
        Me.txtData47.WelvolorDefault = "0"
    End Sub

End Class
