<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mFrmH8202MT
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.cbHDenp = New System.Windows.Forms.CheckBox()
        Me.cbHinban = New System.Windows.Forms.CheckBox()
        Me.txtHINBAN = New NnsTextBox.NnsTextBox()
        Me.lblMaker = New System.Windows.Forms.Label()
        Me.txtHDENP = New NnsTextBox.NnsTextBox()
        Me.txtMAKER = New NnsTextBox.NnsTextBox()
        Me.dgvMain = New System.Windows.Forms.DataGridView()
        Me.IsTarget = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MAKER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HINBAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLORN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSIZE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HDENP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUMIX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATA00 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUMON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UKIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HACYUSUU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIIRESUU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUMI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coloNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIZENO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(-2, -2)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 102)
        Me.CntHP.TabIndex = 0
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(2, 612)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1014, 100)
        Me.CntFP.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnSelect)
        Me.Panel1.Controls.Add(Me.cbHDenp)
        Me.Panel1.Controls.Add(Me.cbHinban)
        Me.Panel1.Controls.Add(Me.txtHINBAN)
        Me.Panel1.Controls.Add(Me.lblMaker)
        Me.Panel1.Controls.Add(Me.txtHDENP)
        Me.Panel1.Controls.Add(Me.txtMAKER)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 48)
        Me.Panel1.TabIndex = 2
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(686, 14)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 5
        Me.btnSelect.Text = "検索"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'cbHDenp
        '
        Me.cbHDenp.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cbHDenp.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
        Me.cbHDenp.Location = New System.Drawing.Point(457, 11)
        Me.cbHDenp.Margin = New System.Windows.Forms.Padding(0)
        Me.cbHDenp.Name = "cbHDenp"
        Me.cbHDenp.Size = New System.Drawing.Size(119, 27)
        Me.cbHDenp.TabIndex = 3
        Me.cbHDenp.Text = "発注番号"
        Me.cbHDenp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbHDenp.UseVisualStyleBackColor = False
        '
        'cbHinban
        '
        Me.cbHinban.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cbHinban.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
        Me.cbHinban.Location = New System.Drawing.Point(194, 11)
        Me.cbHinban.Margin = New System.Windows.Forms.Padding(0)
        Me.cbHinban.Name = "cbHinban"
        Me.cbHinban.Size = New System.Drawing.Size(83, 27)
        Me.cbHinban.TabIndex = 1
        Me.cbHinban.Text = "品番"
        Me.cbHinban.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbHinban.UseVisualStyleBackColor = False
        '
        'txtHINBAN
        '
        Me.txtHINBAN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtHINBAN.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHINBAN.Location = New System.Drawing.Point(277, 11)
        Me.txtHINBAN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHINBAN.MaxLength = 15
        Me.txtHINBAN.Name = "txtHINBAN"
        Me.txtHINBAN.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Any
        Me.txtHINBAN.NnsDecimal = 0
        Me.txtHINBAN.NnsDefault = "0"
        Me.txtHINBAN.NnsErrValue = False
        Me.txtHINBAN.NnsExitCheck = True
        Me.txtHINBAN.NnsFormat = ""
        Me.txtHINBAN.NnsMaxByte = 15
        Me.txtHINBAN.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHINBAN.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHINBAN.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Normal
        Me.txtHINBAN.NnsMsg = ""
        Me.txtHINBAN.NnsNextFocus = False
        Me.txtHINBAN.NnsOnlyChar = ""
        Me.txtHINBAN.NnsSelAll = True
        Me.txtHINBAN.Nnsﾏｲﾅｽ = False
        Me.txtHINBAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHINBAN.Size = New System.Drawing.Size(170, 26)
        Me.txtHINBAN.TabIndex = 2
        Me.txtHINBAN.Text = "1234556789012345"
        '
        'lblMaker
        '
        Me.lblMaker.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblMaker.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaker.Location = New System.Drawing.Point(10, 10)
        Me.lblMaker.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblMaker.Name = "lblMaker"
        Me.lblMaker.Size = New System.Drawing.Size(76, 29)
        Me.lblMaker.TabIndex = 1
        Me.lblMaker.Text = "メーカー"
        Me.lblMaker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHDENP
        '
        Me.txtHDENP.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHDENP.Location = New System.Drawing.Point(576, 11)
        Me.txtHDENP.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHDENP.MaxLength = 9
        Me.txtHDENP.Name = "txtHDENP"
        Me.txtHDENP.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Any
        Me.txtHDENP.NnsDecimal = 0
        Me.txtHDENP.NnsDefault = "0"
        Me.txtHDENP.NnsErrValue = False
        Me.txtHDENP.NnsExitCheck = True
        Me.txtHDENP.NnsFormat = ""
        Me.txtHDENP.NnsMaxByte = 8
        Me.txtHDENP.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtHDENP.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHDENP.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NumOnly
        Me.txtHDENP.NnsMsg = ""
        Me.txtHDENP.NnsNextFocus = False
        Me.txtHDENP.NnsOnlyChar = ""
        Me.txtHDENP.NnsSelAll = True
        Me.txtHDENP.Nnsﾏｲﾅｽ = False
        Me.txtHDENP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHDENP.Size = New System.Drawing.Size(98, 26)
        Me.txtHDENP.TabIndex = 4
        Me.txtHDENP.Text = "12345678"
        Me.txtHDENP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMAKER
        '
        Me.txtMAKER.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMAKER.Location = New System.Drawing.Point(86, 11)
        Me.txtMAKER.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMAKER.MaxLength = 9
        Me.txtMAKER.Name = "txtMAKER"
        Me.txtMAKER.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Any
        Me.txtMAKER.NnsDecimal = 0
        Me.txtMAKER.NnsDefault = "0"
        Me.txtMAKER.NnsErrValue = False
        Me.txtMAKER.NnsExitCheck = True
        Me.txtMAKER.NnsFormat = ""
        Me.txtMAKER.NnsMaxByte = 9
        Me.txtMAKER.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtMAKER.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMAKER.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NumOnly
        Me.txtMAKER.NnsMsg = ""
        Me.txtMAKER.NnsNextFocus = False
        Me.txtMAKER.NnsOnlyChar = ""
        Me.txtMAKER.NnsSelAll = True
        Me.txtMAKER.Nnsﾏｲﾅｽ = False
        Me.txtMAKER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMAKER.Size = New System.Drawing.Size(98, 26)
        Me.txtMAKER.TabIndex = 0
        Me.txtMAKER.Text = "123456789"
        Me.txtMAKER.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvMain
        '
        Me.dgvMain.AllowUserToAddRows = False
        Me.dgvMain.AllowUserToDeleteRows = False
        Me.dgvMain.AllowUserToResizeColumns = False
        Me.dgvMain.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.dgvMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMain.BackgroundColor = System.Drawing.Color.White
        Me.dgvMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvMain.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMain.ColumnHeadersHeight = 25
        Me.dgvMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsTarget, Me.MAKER, Me.HINBAN, Me.COLORN, Me.SSIZE, Me.HDENP, Me.SUMIX, Me.DATA00, Me.jan, Me.BUMON, Me.TANA, Me.UKIN, Me.HACYUSUU, Me.SIIRESUU, Me.SUMI, Me.SEQ, Me.SERR, Me.coloNO, Me.SIZENO})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = "0"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMain.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMain.EnableHeadersVisualStyles = False
        Me.dgvMain.Location = New System.Drawing.Point(2, 148)
        Me.dgvMain.MultiSelect = False
        Me.dgvMain.Name = "dgvMain"
        Me.dgvMain.RowHeadersVisible = False
        Me.dgvMain.RowHeadersWidth = 25
        Me.dgvMain.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.dgvMain.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvMain.RowTemplate.Height = 21
        Me.dgvMain.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMain.Size = New System.Drawing.Size(1006, 466)
        Me.dgvMain.TabIndex = 4
        '
        'IsTarget
        '
        Me.IsTarget.DataPropertyName = "IsTarget"
        Me.IsTarget.FalseValue = "0"
        Me.IsTarget.Frozen = True
        Me.IsTarget.HeaderText = "印刷"
        Me.IsTarget.Name = "IsTarget"
        Me.IsTarget.TrueValue = "1"
        Me.IsTarget.Width = 40
        '
        'MAKER
        '
        Me.MAKER.DataPropertyName = "MAKER"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MAKER.DefaultCellStyle = DataGridViewCellStyle5
        Me.MAKER.Frozen = True
        Me.MAKER.HeaderText = "ﾒｰｶｰ"
        Me.MAKER.Name = "MAKER"
        Me.MAKER.ReadOnly = True
        Me.MAKER.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HINBAN
        '
        Me.HINBAN.DataPropertyName = "HINBAN"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HINBAN.DefaultCellStyle = DataGridViewCellStyle6
        Me.HINBAN.Frozen = True
        Me.HINBAN.HeaderText = "品番"
        Me.HINBAN.Name = "HINBAN"
        Me.HINBAN.ReadOnly = True
        Me.HINBAN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HINBAN.Width = 150
        '
        'COLORN
        '
        Me.COLORN.DataPropertyName = "COLOR"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.COLORN.DefaultCellStyle = DataGridViewCellStyle7
        Me.COLORN.Frozen = True
        Me.COLORN.HeaderText = "カラー"
        Me.COLORN.Name = "COLORN"
        Me.COLORN.ReadOnly = True
        Me.COLORN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SSIZE
        '
        Me.SSIZE.DataPropertyName = "SSIZE"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.SSIZE.DefaultCellStyle = DataGridViewCellStyle8
        Me.SSIZE.Frozen = True
        Me.SSIZE.HeaderText = "サイズ"
        Me.SSIZE.Name = "SSIZE"
        Me.SSIZE.ReadOnly = True
        Me.SSIZE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HDENP
        '
        Me.HDENP.DataPropertyName = "HDENP"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.HDENP.DefaultCellStyle = DataGridViewCellStyle9
        Me.HDENP.Frozen = True
        Me.HDENP.HeaderText = "伝票番号"
        Me.HDENP.Name = "HDENP"
        Me.HDENP.ReadOnly = True
        Me.HDENP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SUMIX
        '
        Me.SUMIX.DataPropertyName = "SUMIX"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SUMIX.DefaultCellStyle = DataGridViewCellStyle10
        Me.SUMIX.Frozen = True
        Me.SUMIX.HeaderText = "済"
        Me.SUMIX.Name = "SUMIX"
        Me.SUMIX.ReadOnly = True
        Me.SUMIX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SUMIX.Width = 40
        '
        'DATA00
        '
        Me.DATA00.DataPropertyName = "DATA00"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.Format = "#,##0"
        Me.DATA00.DefaultCellStyle = DataGridViewCellStyle11
        Me.DATA00.Frozen = True
        Me.DATA00.HeaderText = "残数"
        Me.DATA00.Name = "DATA00"
        Me.DATA00.ReadOnly = True
        Me.DATA00.Width = 50
        '
        'jan
        '
        Me.jan.DataPropertyName = "JAN"
        Me.jan.HeaderText = "JAN"
        Me.jan.Name = "jan"
        Me.jan.ReadOnly = True
        Me.jan.Visible = False
        '
        'BUMON
        '
        Me.BUMON.DataPropertyName = "BUMON"
        Me.BUMON.HeaderText = "BUMON"
        Me.BUMON.Name = "BUMON"
        Me.BUMON.ReadOnly = True
        Me.BUMON.Visible = False
        '
        'TANA
        '
        Me.TANA.DataPropertyName = "TANA"
        Me.TANA.HeaderText = "TANA"
        Me.TANA.Name = "TANA"
        Me.TANA.ReadOnly = True
        Me.TANA.Visible = False
        '
        'UKIN
        '
        Me.UKIN.DataPropertyName = "UKIN"
        Me.UKIN.HeaderText = "UKIN"
        Me.UKIN.Name = "UKIN"
        Me.UKIN.ReadOnly = True
        Me.UKIN.Visible = False
        '
        'HACYUSUU
        '
        Me.HACYUSUU.DataPropertyName = "HACYUSUU"
        Me.HACYUSUU.HeaderText = "HACYUSUU"
        Me.HACYUSUU.Name = "HACYUSUU"
        Me.HACYUSUU.ReadOnly = True
        Me.HACYUSUU.Visible = False
        '
        'SIIRESUU
        '
        Me.SIIRESUU.DataPropertyName = "SIIRESUU"
        Me.SIIRESUU.HeaderText = "SIIRESUU"
        Me.SIIRESUU.Name = "SIIRESUU"
        Me.SIIRESUU.ReadOnly = True
        Me.SIIRESUU.Visible = False
        '
        'SUMI
        '
        Me.SUMI.DataPropertyName = "SUMI"
        Me.SUMI.HeaderText = "SUMI"
        Me.SUMI.Name = "SUMI"
        Me.SUMI.ReadOnly = True
        Me.SUMI.Visible = False
        '
        'SEQ
        '
        Me.SEQ.DataPropertyName = "SEQ"
        Me.SEQ.HeaderText = "SEQ"
        Me.SEQ.Name = "SEQ"
        Me.SEQ.ReadOnly = True
        Me.SEQ.Visible = False
        '
        'SERR
        '
        Me.SERR.DataPropertyName = "SERR"
        Me.SERR.HeaderText = "SERR"
        Me.SERR.Name = "SERR"
        Me.SERR.ReadOnly = True
        Me.SERR.Visible = False
        '
        'coloNO
        '
        Me.coloNO.DataPropertyName = "COLONO"
        Me.coloNO.HeaderText = "COLONO"
        Me.coloNO.Name = "coloNO"
        Me.coloNO.ReadOnly = True
        Me.coloNO.Visible = False
        '
        'SIZENO
        '
        Me.SIZENO.DataPropertyName = "SIZENO"
        Me.SIZENO.HeaderText = "SIZENO"
        Me.SIZENO.Name = "SIZENO"
        Me.SIZENO.ReadOnly = True
        Me.SIZENO.Visible = False
        '
        'mFrmH8202MT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1008, 708)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgvMain)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.CntHP)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mFrmH8202MT"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = " 　"
        Me.TransparencyKey = System.Drawing.Color.Pink
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgvMain As System.Windows.Forms.DataGridView
    Friend WithEvents txtHINBAN As NnsTextBox.NnsTextBox
    Friend WithEvents lblMaker As System.Windows.Forms.Label
    Friend WithEvents txtMAKER As NnsTextBox.NnsTextBox
    Friend WithEvents txtHDENP As NnsTextBox.NnsTextBox
    Friend WithEvents cbHDenp As System.Windows.Forms.CheckBox
    Friend WithEvents cbHinban As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents IsTarget As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MAKER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HINBAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLORN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSIZE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDENP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUMIX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATA00 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents jan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BUMON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UKIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HACYUSUU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIIRESUU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUMI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coloNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SIZENO As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
