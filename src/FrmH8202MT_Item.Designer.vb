<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CntFP1 = New cntFkeyPanel86.cntFkeyPanel86
        Me.cntHp1 = New cntHaedPanel86.cntHeadPanel86
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtCOLOR = New NnsTextBox.NnsTextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtTANA = New NnsTextBox.NnsTextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtBUMON = New NnsTextBox.NnsTextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtUKIN = New NnsTextBox.NnsTextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtSSIZE = New NnsTextBox.NnsTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHinban = New NnsTextBox.NnsTextBox
        Me.lblMaker = New System.Windows.Forms.Label
        Me.txtMaker = New NnsTextBox.NnsTextBox
        Me.lblData06 = New System.Windows.Forms.Label
        Me.txtData06 = New NnsTextBox.NnsTextBox
        Me.lblData07 = New System.Windows.Forms.Label
        Me.txtData07 = New NnsTextBox.NnsTextBox
        Me.lblData09 = New System.Windows.Forms.Label
        Me.txtData09 = New NnsTextBox.NnsTextBox
        Me.lblData08 = New System.Windows.Forms.Label
        Me.txtData08 = New NnsTextBox.NnsTextBox
        Me.lblData10 = New System.Windows.Forms.Label
        Me.txtData10 = New NnsTextBox.NnsTextBox
        Me.lblData05 = New System.Windows.Forms.Label
        Me.txtData05 = New NnsTextBox.NnsTextBox
        Me.lblData04 = New System.Windows.Forms.Label
        Me.txtData04 = New NnsTextBox.NnsTextBox
        Me.lblData03 = New System.Windows.Forms.Label
        Me.txtData03 = New NnsTextBox.NnsTextBox
        Me.lblData02 = New System.Windows.Forms.Label
        Me.txtData02 = New NnsTextBox.NnsTextBox
        Me.lblData01 = New System.Windows.Forms.Label
        Me.txtData01 = New NnsTextBox.NnsTextBox
        Me.lblData15 = New System.Windows.Forms.Label
        Me.txtData15 = New NnsTextBox.NnsTextBox
        Me.lblData14 = New System.Windows.Forms.Label
        Me.txtData14 = New NnsTextBox.NnsTextBox
        Me.lblData13 = New System.Windows.Forms.Label
        Me.txtData13 = New NnsTextBox.NnsTextBox
        Me.lblData12 = New System.Windows.Forms.Label
        Me.txtData12 = New NnsTextBox.NnsTextBox
        Me.lblData11 = New System.Windows.Forms.Label
        Me.txtData11 = New NnsTextBox.NnsTextBox
        Me.lblData20 = New System.Windows.Forms.Label
        Me.txtData20 = New NnsTextBox.NnsTextBox
        Me.lblData19 = New System.Windows.Forms.Label
        Me.txtData19 = New NnsTextBox.NnsTextBox
        Me.lblData18 = New System.Windows.Forms.Label
        Me.txtData18 = New NnsTextBox.NnsTextBox
        Me.lblData17 = New System.Windows.Forms.Label
        Me.txtData17 = New NnsTextBox.NnsTextBox
        Me.lblData16 = New System.Windows.Forms.Label
        Me.txtData16 = New NnsTextBox.NnsTextBox
        Me.lblData35 = New System.Windows.Forms.Label
        Me.txtData35 = New NnsTextBox.NnsTextBox
        Me.lblData34 = New System.Windows.Forms.Label
        Me.txtData34 = New NnsTextBox.NnsTextBox
        Me.lblData33 = New System.Windows.Forms.Label
        Me.txtData33 = New NnsTextBox.NnsTextBox
        Me.lblData32 = New System.Windows.Forms.Label
        Me.txtData32 = New NnsTextBox.NnsTextBox
        Me.lblData31 = New System.Windows.Forms.Label
        Me.txtData31 = New NnsTextBox.NnsTextBox
        Me.lblData40 = New System.Windows.Forms.Label
        Me.txtData40 = New NnsTextBox.NnsTextBox
        Me.lblData39 = New System.Windows.Forms.Label
        Me.txtData39 = New NnsTextBox.NnsTextBox
        Me.lblData38 = New System.Windows.Forms.Label
        Me.txtData38 = New NnsTextBox.NnsTextBox
        Me.lblData37 = New System.Windows.Forms.Label
        Me.txtData37 = New NnsTextBox.NnsTextBox
        Me.lblData36 = New System.Windows.Forms.Label
        Me.txtData36 = New NnsTextBox.NnsTextBox
        Me.lblData25 = New System.Windows.Forms.Label
        Me.txtData25 = New NnsTextBox.NnsTextBox
        Me.lblData24 = New System.Windows.Forms.Label
        Me.txtData24 = New NnsTextBox.NnsTextBox
        Me.lblData23 = New System.Windows.Forms.Label
        Me.txtData23 = New NnsTextBox.NnsTextBox
        Me.lblData22 = New System.Windows.Forms.Label
        Me.txtData22 = New NnsTextBox.NnsTextBox
        Me.lblData21 = New System.Windows.Forms.Label
        Me.txtData21 = New NnsTextBox.NnsTextBox
        Me.lblData30 = New System.Windows.Forms.Label
        Me.txtData30 = New NnsTextBox.NnsTextBox
        Me.lblData29 = New System.Windows.Forms.Label
        Me.txtData29 = New NnsTextBox.NnsTextBox
        Me.lblData28 = New System.Windows.Forms.Label
        Me.txtData28 = New NnsTextBox.NnsTextBox
        Me.lblData27 = New System.Windows.Forms.Label
        Me.txtData27 = New NnsTextBox.NnsTextBox
        Me.lblData26 = New System.Windows.Forms.Label
        Me.txtData26 = New NnsTextBox.NnsTextBox
        Me.lblData75 = New System.Windows.Forms.Label
        Me.txtData75 = New NnsTextBox.NnsTextBox
        Me.lblData74 = New System.Windows.Forms.Label
        Me.txtData74 = New NnsTextBox.NnsTextBox
        Me.lblData73 = New System.Windows.Forms.Label
        Me.txtData73 = New NnsTextBox.NnsTextBox
        Me.lblData72 = New System.Windows.Forms.Label
        Me.txtData72 = New NnsTextBox.NnsTextBox
        Me.lblData71 = New System.Windows.Forms.Label
        Me.txtData71 = New NnsTextBox.NnsTextBox
        Me.lblData80 = New System.Windows.Forms.Label
        Me.txtData80 = New NnsTextBox.NnsTextBox
        Me.lblData79 = New System.Windows.Forms.Label
        Me.txtData79 = New NnsTextBox.NnsTextBox
        Me.lblData78 = New System.Windows.Forms.Label
        Me.txtData78 = New NnsTextBox.NnsTextBox
        Me.lblData77 = New System.Windows.Forms.Label
        Me.txtData77 = New NnsTextBox.NnsTextBox
        Me.lblData76 = New System.Windows.Forms.Label
        Me.txtData76 = New NnsTextBox.NnsTextBox
        Me.lblData65 = New System.Windows.Forms.Label
        Me.txtData65 = New NnsTextBox.NnsTextBox
        Me.lblData64 = New System.Windows.Forms.Label
        Me.txtData64 = New NnsTextBox.NnsTextBox
        Me.lblData63 = New System.Windows.Forms.Label
        Me.txtData63 = New NnsTextBox.NnsTextBox
        Me.lblData62 = New System.Windows.Forms.Label
        Me.txtData62 = New NnsTextBox.NnsTextBox
        Me.lblData61 = New System.Windows.Forms.Label
        Me.txtData61 = New NnsTextBox.NnsTextBox
        Me.lblData70 = New System.Windows.Forms.Label
        Me.txtData70 = New NnsTextBox.NnsTextBox
        Me.lblData69 = New System.Windows.Forms.Label
        Me.txtData69 = New NnsTextBox.NnsTextBox
        Me.lblData68 = New System.Windows.Forms.Label
        Me.txtData68 = New NnsTextBox.NnsTextBox
        Me.lblData67 = New System.Windows.Forms.Label
        Me.txtData67 = New NnsTextBox.NnsTextBox
        Me.lblData66 = New System.Windows.Forms.Label
        Me.txtData66 = New NnsTextBox.NnsTextBox
        Me.lblData55 = New System.Windows.Forms.Label
        Me.txtData55 = New NnsTextBox.NnsTextBox
        Me.lblData54 = New System.Windows.Forms.Label
        Me.txtData54 = New NnsTextBox.NnsTextBox
        Me.lblData53 = New System.Windows.Forms.Label
        Me.txtData53 = New NnsTextBox.NnsTextBox
        Me.lblData52 = New System.Windows.Forms.Label
        Me.txtData52 = New NnsTextBox.NnsTextBox
        Me.lblData51 = New System.Windows.Forms.Label
        Me.txtData51 = New NnsTextBox.NnsTextBox
        Me.lblData60 = New System.Windows.Forms.Label
        Me.txtData60 = New NnsTextBox.NnsTextBox
        Me.lblData59 = New System.Windows.Forms.Label
        Me.txtData59 = New NnsTextBox.NnsTextBox
        Me.lblData58 = New System.Windows.Forms.Label
        Me.txtData58 = New NnsTextBox.NnsTextBox
        Me.lblData57 = New System.Windows.Forms.Label
        Me.txtData57 = New NnsTextBox.NnsTextBox
        Me.lblData56 = New System.Windows.Forms.Label
        Me.txtData56 = New NnsTextBox.NnsTextBox
        Me.lblData45 = New System.Windows.Forms.Label
        Me.txtData45 = New NnsTextBox.NnsTextBox
        Me.lblData44 = New System.Windows.Forms.Label
        Me.txtData44 = New NnsTextBox.NnsTextBox
        Me.lblData43 = New System.Windows.Forms.Label
        Me.txtData43 = New NnsTextBox.NnsTextBox
        Me.lblData42 = New System.Windows.Forms.Label
        Me.txtData42 = New NnsTextBox.NnsTextBox
        Me.lblData41 = New System.Windows.Forms.Label
        Me.txtData41 = New NnsTextBox.NnsTextBox
        Me.lblData50 = New System.Windows.Forms.Label
        Me.txtData50 = New NnsTextBox.NnsTextBox
        Me.lblData49 = New System.Windows.Forms.Label
        Me.txtData49 = New NnsTextBox.NnsTextBox
        Me.lblData48 = New System.Windows.Forms.Label
        Me.txtData48 = New NnsTextBox.NnsTextBox
        Me.lblData47 = New System.Windows.Forms.Label
        Me.txtData47 = New NnsTextBox.NnsTextBox
        Me.lblData46 = New System.Windows.Forms.Label
        Me.txtData46 = New NnsTextBox.NnsTextBox
        Me.lblData95 = New System.Windows.Forms.Label
        Me.txtData95 = New NnsTextBox.NnsTextBox
        Me.lblData94 = New System.Windows.Forms.Label
        Me.txtData94 = New NnsTextBox.NnsTextBox
        Me.lblData93 = New System.Windows.Forms.Label
        Me.txtData93 = New NnsTextBox.NnsTextBox
        Me.lblData92 = New System.Windows.Forms.Label
        Me.txtData92 = New NnsTextBox.NnsTextBox
        Me.lblData91 = New System.Windows.Forms.Label
        Me.txtData91 = New NnsTextBox.NnsTextBox
        Me.lblData99 = New System.Windows.Forms.Label
        Me.txtData99 = New NnsTextBox.NnsTextBox
        Me.lblData98 = New System.Windows.Forms.Label
        Me.txtData98 = New NnsTextBox.NnsTextBox
        Me.lblData97 = New System.Windows.Forms.Label
        Me.txtData97 = New NnsTextBox.NnsTextBox
        Me.lblData96 = New System.Windows.Forms.Label
        Me.txtData96 = New NnsTextBox.NnsTextBox
        Me.lblData85 = New System.Windows.Forms.Label
        Me.txtData85 = New NnsTextBox.NnsTextBox
        Me.lblData84 = New System.Windows.Forms.Label
        Me.txtData84 = New NnsTextBox.NnsTextBox
        Me.lblData83 = New System.Windows.Forms.Label
        Me.txtData83 = New NnsTextBox.NnsTextBox
        Me.lblData82 = New System.Windows.Forms.Label
        Me.txtData82 = New NnsTextBox.NnsTextBox
        Me.lblData81 = New System.Windows.Forms.Label
        Me.txtData81 = New NnsTextBox.NnsTextBox
        Me.lblData90 = New System.Windows.Forms.Label
        Me.txtData90 = New NnsTextBox.NnsTextBox
        Me.lblData89 = New System.Windows.Forms.Label
        Me.txtData89 = New NnsTextBox.NnsTextBox
        Me.lblData88 = New System.Windows.Forms.Label
        Me.txtData88 = New NnsTextBox.NnsTextBox
        Me.lblData87 = New System.Windows.Forms.Label
        Me.txtData87 = New NnsTextBox.NnsTextBox
        Me.lblData86 = New System.Windows.Forms.Label
        Me.txtData86 = New NnsTextBox.NnsTextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtSIIRESU = New NnsTextBox.NnsTextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.txtHACYUSUU = New NnsTextBox.NnsTextBox
        Me.lblZAN = New System.Windows.Forms.Label
        Me.lblGOUKEI = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtHDenp = New NnsTextBox.NnsTextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CntFP1
        '
        Me.CntFP1.Location = New System.Drawing.Point(0, 450)
        Me.CntFP1.Name = "CntFP1"
        Me.CntFP1.Size = New System.Drawing.Size(799, 99)
        Me.CntFP1.TabIndex = 99
        '
        'cntHp1
        '
        Me.cntHp1.Location = New System.Drawing.Point(0, -2)
        Me.cntHp1.Name = "cntHp1"
        Me.cntHp1.Size = New System.Drawing.Size(800, 80)
        Me.cntHp1.TabIndex = 1
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Lavender
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(231, 78)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(98, 20)
        Me.Label85.TabIndex = 23
        Me.Label85.Text = "カラー"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCOLOR
        '
        Me.txtCOLOR.Enabled = False
        Me.txtCOLOR.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCOLOR.Location = New System.Drawing.Point(231, 98)
        Me.txtCOLOR.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCOLOR.MaxLength = 3
        Me.txtCOLOR.Name = "txtCOLOR"
        Me.txtCOLOR.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtCOLOR.NnsDecimal = 0
        Me.txtCOLOR.NnsDefault = ""
        Me.txtCOLOR.NnsErrValue = False
        Me.txtCOLOR.NnsExitCheck = True
        Me.txtCOLOR.NnsFormat = ""
        Me.txtCOLOR.NnsMaxByte = 3
        Me.txtCOLOR.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtCOLOR.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtCOLOR.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtCOLOR.NnsMsg = ""
        Me.txtCOLOR.NnsNextFocus = True
        Me.txtCOLOR.NnsOnlyChar = ""
        Me.txtCOLOR.NnsSelAll = True
        Me.txtCOLOR.Nnsﾏｲﾅｽ = False
        Me.txtCOLOR.ReadOnly = True
        Me.txtCOLOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCOLOR.Size = New System.Drawing.Size(98, 22)
        Me.txtCOLOR.TabIndex = 22
        Me.txtCOLOR.TabStop = False
        Me.txtCOLOR.Text = "1234567890"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Lavender
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(640, 78)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(76, 20)
        Me.Label84.TabIndex = 21
        Me.Label84.Text = "棚番"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTANA
        '
        Me.txtTANA.Enabled = False
        Me.txtTANA.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTANA.Location = New System.Drawing.Point(640, 98)
        Me.txtTANA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTANA.MaxLength = 3
        Me.txtTANA.Name = "txtTANA"
        Me.txtTANA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtTANA.NnsDecimal = 0
        Me.txtTANA.NnsDefault = ""
        Me.txtTANA.NnsErrValue = False
        Me.txtTANA.NnsExitCheck = True
        Me.txtTANA.NnsFormat = ""
        Me.txtTANA.NnsMaxByte = 3
        Me.txtTANA.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTANA.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTANA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtTANA.NnsMsg = ""
        Me.txtTANA.NnsNextFocus = True
        Me.txtTANA.NnsOnlyChar = ""
        Me.txtTANA.NnsSelAll = True
        Me.txtTANA.Nnsﾏｲﾅｽ = False
        Me.txtTANA.ReadOnly = True
        Me.txtTANA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTANA.Size = New System.Drawing.Size(76, 22)
        Me.txtTANA.TabIndex = 20
        Me.txtTANA.TabStop = False
        Me.txtTANA.Text = "12345678"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Lavender
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(595, 78)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(45, 20)
        Me.Label83.TabIndex = 19
        Me.Label83.Text = "部門"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBUMON
        '
        Me.txtBUMON.Enabled = False
        Me.txtBUMON.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBUMON.Location = New System.Drawing.Point(595, 98)
        Me.txtBUMON.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBUMON.MaxLength = 3
        Me.txtBUMON.Name = "txtBUMON"
        Me.txtBUMON.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtBUMON.NnsDecimal = 0
        Me.txtBUMON.NnsDefault = ""
        Me.txtBUMON.NnsErrValue = False
        Me.txtBUMON.NnsExitCheck = True
        Me.txtBUMON.NnsFormat = ""
        Me.txtBUMON.NnsMaxByte = 4
        Me.txtBUMON.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtBUMON.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtBUMON.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtBUMON.NnsMsg = ""
        Me.txtBUMON.NnsNextFocus = True
        Me.txtBUMON.NnsOnlyChar = ""
        Me.txtBUMON.NnsSelAll = True
        Me.txtBUMON.Nnsﾏｲﾅｽ = False
        Me.txtBUMON.ReadOnly = True
        Me.txtBUMON.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBUMON.Size = New System.Drawing.Size(45, 22)
        Me.txtBUMON.TabIndex = 18
        Me.txtBUMON.TabStop = False
        Me.txtBUMON.Text = "1234"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Lavender
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(511, 78)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(84, 20)
        Me.Label82.TabIndex = 17
        Me.Label82.Text = "特売価"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUKIN
        '
        Me.txtUKIN.Enabled = False
        Me.txtUKIN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUKIN.Location = New System.Drawing.Point(511, 98)
        Me.txtUKIN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtUKIN.MaxLength = 3
        Me.txtUKIN.Name = "txtUKIN"
        Me.txtUKIN.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtUKIN.NnsDecimal = 0
        Me.txtUKIN.NnsDefault = ""
        Me.txtUKIN.NnsErrValue = False
        Me.txtUKIN.NnsExitCheck = True
        Me.txtUKIN.NnsFormat = ""
        Me.txtUKIN.NnsMaxByte = 3
        Me.txtUKIN.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtUKIN.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtUKIN.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtUKIN.NnsMsg = ""
        Me.txtUKIN.NnsNextFocus = True
        Me.txtUKIN.NnsOnlyChar = ""
        Me.txtUKIN.NnsSelAll = True
        Me.txtUKIN.Nnsﾏｲﾅｽ = False
        Me.txtUKIN.ReadOnly = True
        Me.txtUKIN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUKIN.Size = New System.Drawing.Size(84, 22)
        Me.txtUKIN.TabIndex = 16
        Me.txtUKIN.TabStop = False
        Me.txtUKIN.Text = "123,456"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Lavender
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(329, 78)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(98, 20)
        Me.Label81.TabIndex = 15
        Me.Label81.Text = "サイズ"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSSIZE
        '
        Me.txtSSIZE.Enabled = False
        Me.txtSSIZE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSSIZE.Location = New System.Drawing.Point(329, 98)
        Me.txtSSIZE.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSSIZE.MaxLength = 3
        Me.txtSSIZE.Name = "txtSSIZE"
        Me.txtSSIZE.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtSSIZE.NnsDecimal = 0
        Me.txtSSIZE.NnsDefault = ""
        Me.txtSSIZE.NnsErrValue = False
        Me.txtSSIZE.NnsExitCheck = True
        Me.txtSSIZE.NnsFormat = ""
        Me.txtSSIZE.NnsMaxByte = 3
        Me.txtSSIZE.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSSIZE.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSSIZE.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtSSIZE.NnsMsg = ""
        Me.txtSSIZE.NnsNextFocus = True
        Me.txtSSIZE.NnsOnlyChar = ""
        Me.txtSSIZE.NnsSelAll = True
        Me.txtSSIZE.Nnsﾏｲﾅｽ = False
        Me.txtSSIZE.ReadOnly = True
        Me.txtSSIZE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSIZE.Size = New System.Drawing.Size(98, 22)
        Me.txtSSIZE.TabIndex = 14
        Me.txtSSIZE.TabStop = False
        Me.txtSSIZE.Text = "123456789012345"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(87, 78)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "品番"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHinban
        '
        Me.txtHinban.Enabled = False
        Me.txtHinban.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinban.Location = New System.Drawing.Point(87, 98)
        Me.txtHinban.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHinban.MaxLength = 3
        Me.txtHinban.Name = "txtHinban"
        Me.txtHinban.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtHinban.NnsDecimal = 0
        Me.txtHinban.NnsDefault = ""
        Me.txtHinban.NnsErrValue = False
        Me.txtHinban.NnsExitCheck = True
        Me.txtHinban.NnsFormat = ""
        Me.txtHinban.NnsMaxByte = 3
        Me.txtHinban.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtHinban.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHinban.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtHinban.NnsMsg = ""
        Me.txtHinban.NnsNextFocus = True
        Me.txtHinban.NnsOnlyChar = ""
        Me.txtHinban.NnsSelAll = True
        Me.txtHinban.Nnsﾏｲﾅｽ = False
        Me.txtHinban.ReadOnly = True
        Me.txtHinban.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHinban.Size = New System.Drawing.Size(144, 22)
        Me.txtHinban.TabIndex = 24
        Me.txtHinban.TabStop = False
        Me.txtHinban.Text = "123456789012345"
        '
        'lblMaker
        '
        Me.lblMaker.BackColor = System.Drawing.Color.Lavender
        Me.lblMaker.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMaker.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblMaker.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaker.Location = New System.Drawing.Point(0, 78)
        Me.lblMaker.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMaker.Name = "lblMaker"
        Me.lblMaker.Size = New System.Drawing.Size(87, 20)
        Me.lblMaker.TabIndex = 27
        Me.lblMaker.Text = "メーカー"
        Me.lblMaker.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaker
        '
        Me.txtMaker.Enabled = False
        Me.txtMaker.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMaker.Location = New System.Drawing.Point(0, 98)
        Me.txtMaker.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMaker.MaxLength = 3
        Me.txtMaker.Name = "txtMaker"
        Me.txtMaker.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtMaker.NnsDecimal = 0
        Me.txtMaker.NnsDefault = ""
        Me.txtMaker.NnsErrValue = False
        Me.txtMaker.NnsExitCheck = True
        Me.txtMaker.NnsFormat = ""
        Me.txtMaker.NnsMaxByte = 3
        Me.txtMaker.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtMaker.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMaker.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtMaker.NnsMsg = ""
        Me.txtMaker.NnsNextFocus = True
        Me.txtMaker.NnsOnlyChar = ""
        Me.txtMaker.NnsSelAll = True
        Me.txtMaker.Nnsﾏｲﾅｽ = False
        Me.txtMaker.ReadOnly = True
        Me.txtMaker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaker.Size = New System.Drawing.Size(87, 22)
        Me.txtMaker.TabIndex = 26
        Me.txtMaker.TabStop = False
        Me.txtMaker.Text = "123456789"
        Me.txtMaker.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblData06
        '
        Me.lblData06.BackColor = System.Drawing.Color.Thistle
        Me.lblData06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData06.Location = New System.Drawing.Point(202, 194)
        Me.lblData06.Name = "lblData06"
        Me.lblData06.Size = New System.Drawing.Size(40, 25)
        Me.lblData06.TabIndex = 29
        Me.lblData06.Text = "1"
        Me.lblData06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData06
        '
        Me.txtData06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData06.Location = New System.Drawing.Point(202, 219)
        Me.txtData06.MaxLength = 3
        Me.txtData06.Name = "txtData06"
        Me.txtData06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData06.NnsDecimal = 0
        Me.txtData06.NnsDefault = "0"
        Me.txtData06.NnsErrValue = False
        Me.txtData06.NnsExitCheck = True
        Me.txtData06.NnsFormat = "0"
        Me.txtData06.NnsMaxByte = 3
        Me.txtData06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData06.NnsMsg = ""
        Me.txtData06.NnsNextFocus = True
        Me.txtData06.NnsOnlyChar = ""
        Me.txtData06.NnsSelAll = True
        Me.txtData06.Nnsﾏｲﾅｽ = False
        Me.txtData06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData06.Size = New System.Drawing.Size(40, 20)
        Me.txtData06.TabIndex = 5
        Me.txtData06.Text = "1"
        '
        'lblData07
        '
        Me.lblData07.BackColor = System.Drawing.Color.Thistle
        Me.lblData07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData07.Location = New System.Drawing.Point(242, 194)
        Me.lblData07.Name = "lblData07"
        Me.lblData07.Size = New System.Drawing.Size(40, 25)
        Me.lblData07.TabIndex = 31
        Me.lblData07.Text = "1"
        Me.lblData07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData07
        '
        Me.txtData07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData07.Location = New System.Drawing.Point(242, 219)
        Me.txtData07.MaxLength = 3
        Me.txtData07.Name = "txtData07"
        Me.txtData07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData07.NnsDecimal = 0
        Me.txtData07.NnsDefault = "0"
        Me.txtData07.NnsErrValue = False
        Me.txtData07.NnsExitCheck = True
        Me.txtData07.NnsFormat = "0"
        Me.txtData07.NnsMaxByte = 3
        Me.txtData07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData07.NnsMsg = ""
        Me.txtData07.NnsNextFocus = True
        Me.txtData07.NnsOnlyChar = ""
        Me.txtData07.NnsSelAll = True
        Me.txtData07.Nnsﾏｲﾅｽ = False
        Me.txtData07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData07.Size = New System.Drawing.Size(40, 20)
        Me.txtData07.TabIndex = 6
        Me.txtData07.Text = "1"
        '
        'lblData09
        '
        Me.lblData09.BackColor = System.Drawing.Color.Thistle
        Me.lblData09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData09.Location = New System.Drawing.Point(322, 194)
        Me.lblData09.Name = "lblData09"
        Me.lblData09.Size = New System.Drawing.Size(40, 25)
        Me.lblData09.TabIndex = 35
        Me.lblData09.Text = "1"
        Me.lblData09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData09
        '
        Me.txtData09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData09.Location = New System.Drawing.Point(322, 219)
        Me.txtData09.MaxLength = 3
        Me.txtData09.Name = "txtData09"
        Me.txtData09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData09.NnsDecimal = 0
        Me.txtData09.NnsDefault = "0"
        Me.txtData09.NnsErrValue = False
        Me.txtData09.NnsExitCheck = True
        Me.txtData09.NnsFormat = "0"
        Me.txtData09.NnsMaxByte = 3
        Me.txtData09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData09.NnsMsg = ""
        Me.txtData09.NnsNextFocus = True
        Me.txtData09.NnsOnlyChar = ""
        Me.txtData09.NnsSelAll = True
        Me.txtData09.Nnsﾏｲﾅｽ = False
        Me.txtData09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData09.Size = New System.Drawing.Size(40, 20)
        Me.txtData09.TabIndex = 8
        Me.txtData09.Text = "1"
        '
        'lblData08
        '
        Me.lblData08.BackColor = System.Drawing.Color.Thistle
        Me.lblData08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData08.Location = New System.Drawing.Point(282, 194)
        Me.lblData08.Name = "lblData08"
        Me.lblData08.Size = New System.Drawing.Size(40, 25)
        Me.lblData08.TabIndex = 33
        Me.lblData08.Text = "1"
        Me.lblData08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData08
        '
        Me.txtData08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData08.Location = New System.Drawing.Point(282, 219)
        Me.txtData08.MaxLength = 3
        Me.txtData08.Name = "txtData08"
        Me.txtData08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData08.NnsDecimal = 0
        Me.txtData08.NnsDefault = "0"
        Me.txtData08.NnsErrValue = False
        Me.txtData08.NnsExitCheck = True
        Me.txtData08.NnsFormat = "0"
        Me.txtData08.NnsMaxByte = 3
        Me.txtData08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData08.NnsMsg = ""
        Me.txtData08.NnsNextFocus = True
        Me.txtData08.NnsOnlyChar = ""
        Me.txtData08.NnsSelAll = True
        Me.txtData08.Nnsﾏｲﾅｽ = False
        Me.txtData08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData08.Size = New System.Drawing.Size(40, 20)
        Me.txtData08.TabIndex = 7
        Me.txtData08.Text = "1"
        '
        'lblData10
        '
        Me.lblData10.BackColor = System.Drawing.Color.Thistle
        Me.lblData10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData10.Location = New System.Drawing.Point(362, 194)
        Me.lblData10.Name = "lblData10"
        Me.lblData10.Size = New System.Drawing.Size(40, 25)
        Me.lblData10.TabIndex = 37
        Me.lblData10.Text = "1"
        Me.lblData10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData10
        '
        Me.txtData10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData10.Location = New System.Drawing.Point(362, 219)
        Me.txtData10.MaxLength = 3
        Me.txtData10.Name = "txtData10"
        Me.txtData10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData10.NnsDecimal = 0
        Me.txtData10.NnsDefault = "0"
        Me.txtData10.NnsErrValue = False
        Me.txtData10.NnsExitCheck = True
        Me.txtData10.NnsFormat = "0"
        Me.txtData10.NnsMaxByte = 3
        Me.txtData10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData10.NnsMsg = ""
        Me.txtData10.NnsNextFocus = True
        Me.txtData10.NnsOnlyChar = ""
        Me.txtData10.NnsSelAll = True
        Me.txtData10.Nnsﾏｲﾅｽ = False
        Me.txtData10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData10.Size = New System.Drawing.Size(40, 20)
        Me.txtData10.TabIndex = 9
        Me.txtData10.Text = "1"
        '
        'lblData05
        '
        Me.lblData05.BackColor = System.Drawing.Color.Thistle
        Me.lblData05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData05.Location = New System.Drawing.Point(164, 194)
        Me.lblData05.Name = "lblData05"
        Me.lblData05.Size = New System.Drawing.Size(40, 25)
        Me.lblData05.TabIndex = 47
        Me.lblData05.Text = "1"
        Me.lblData05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData05
        '
        Me.txtData05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData05.Location = New System.Drawing.Point(164, 219)
        Me.txtData05.MaxLength = 3
        Me.txtData05.Name = "txtData05"
        Me.txtData05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData05.NnsDecimal = 0
        Me.txtData05.NnsDefault = "0"
        Me.txtData05.NnsErrValue = False
        Me.txtData05.NnsExitCheck = True
        Me.txtData05.NnsFormat = "0"
        Me.txtData05.NnsMaxByte = 3
        Me.txtData05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData05.NnsMsg = ""
        Me.txtData05.NnsNextFocus = True
        Me.txtData05.NnsOnlyChar = ""
        Me.txtData05.NnsSelAll = True
        Me.txtData05.Nnsﾏｲﾅｽ = False
        Me.txtData05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData05.Size = New System.Drawing.Size(40, 20)
        Me.txtData05.TabIndex = 4
        Me.txtData05.Text = "1"
        '
        'lblData04
        '
        Me.lblData04.BackColor = System.Drawing.Color.Thistle
        Me.lblData04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData04.Location = New System.Drawing.Point(124, 194)
        Me.lblData04.Name = "lblData04"
        Me.lblData04.Size = New System.Drawing.Size(40, 25)
        Me.lblData04.TabIndex = 45
        Me.lblData04.Text = "1"
        Me.lblData04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData04
        '
        Me.txtData04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData04.Location = New System.Drawing.Point(124, 219)
        Me.txtData04.MaxLength = 3
        Me.txtData04.Name = "txtData04"
        Me.txtData04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData04.NnsDecimal = 0
        Me.txtData04.NnsDefault = "0"
        Me.txtData04.NnsErrValue = False
        Me.txtData04.NnsExitCheck = True
        Me.txtData04.NnsFormat = "0"
        Me.txtData04.NnsMaxByte = 3
        Me.txtData04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData04.NnsMsg = ""
        Me.txtData04.NnsNextFocus = True
        Me.txtData04.NnsOnlyChar = ""
        Me.txtData04.NnsSelAll = True
        Me.txtData04.Nnsﾏｲﾅｽ = False
        Me.txtData04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData04.Size = New System.Drawing.Size(40, 20)
        Me.txtData04.TabIndex = 3
        Me.txtData04.Text = "1"
        '
        'lblData03
        '
        Me.lblData03.BackColor = System.Drawing.Color.Thistle
        Me.lblData03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData03.Location = New System.Drawing.Point(84, 194)
        Me.lblData03.Name = "lblData03"
        Me.lblData03.Size = New System.Drawing.Size(40, 25)
        Me.lblData03.TabIndex = 43
        Me.lblData03.Text = "1"
        Me.lblData03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData03
        '
        Me.txtData03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData03.Location = New System.Drawing.Point(84, 219)
        Me.txtData03.MaxLength = 3
        Me.txtData03.Name = "txtData03"
        Me.txtData03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData03.NnsDecimal = 0
        Me.txtData03.NnsDefault = "0"
        Me.txtData03.NnsErrValue = False
        Me.txtData03.NnsExitCheck = True
        Me.txtData03.NnsFormat = "0"
        Me.txtData03.NnsMaxByte = 3
        Me.txtData03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData03.NnsMsg = ""
        Me.txtData03.NnsNextFocus = True
        Me.txtData03.NnsOnlyChar = ""
        Me.txtData03.NnsSelAll = True
        Me.txtData03.Nnsﾏｲﾅｽ = False
        Me.txtData03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData03.Size = New System.Drawing.Size(40, 20)
        Me.txtData03.TabIndex = 2
        Me.txtData03.Text = "1"
        '
        'lblData02
        '
        Me.lblData02.BackColor = System.Drawing.Color.Thistle
        Me.lblData02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData02.Location = New System.Drawing.Point(44, 194)
        Me.lblData02.Name = "lblData02"
        Me.lblData02.Size = New System.Drawing.Size(40, 25)
        Me.lblData02.TabIndex = 41
        Me.lblData02.Text = "1"
        Me.lblData02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData02
        '
        Me.txtData02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData02.Location = New System.Drawing.Point(44, 219)
        Me.txtData02.MaxLength = 3
        Me.txtData02.Name = "txtData02"
        Me.txtData02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData02.NnsDecimal = 0
        Me.txtData02.NnsDefault = "0"
        Me.txtData02.NnsErrValue = False
        Me.txtData02.NnsExitCheck = True
        Me.txtData02.NnsFormat = "0"
        Me.txtData02.NnsMaxByte = 3
        Me.txtData02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData02.NnsMsg = ""
        Me.txtData02.NnsNextFocus = True
        Me.txtData02.NnsOnlyChar = ""
        Me.txtData02.NnsSelAll = True
        Me.txtData02.Nnsﾏｲﾅｽ = False
        Me.txtData02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData02.Size = New System.Drawing.Size(40, 20)
        Me.txtData02.TabIndex = 1
        Me.txtData02.Text = "1"
        '
        'lblData01
        '
        Me.lblData01.BackColor = System.Drawing.Color.Thistle
        Me.lblData01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData01.Location = New System.Drawing.Point(4, 194)
        Me.lblData01.Name = "lblData01"
        Me.lblData01.Size = New System.Drawing.Size(40, 25)
        Me.lblData01.TabIndex = 39
        Me.lblData01.Text = "1"
        Me.lblData01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData01
        '
        Me.txtData01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData01.Location = New System.Drawing.Point(4, 219)
        Me.txtData01.MaxLength = 3
        Me.txtData01.Name = "txtData01"
        Me.txtData01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData01.NnsDecimal = 0
        Me.txtData01.NnsDefault = "0"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
