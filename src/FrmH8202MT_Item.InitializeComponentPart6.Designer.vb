Partial Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(610, 126)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(102, 20)
        Me.Label93.TabIndex = 236
        Me.Label93.Text = "合計"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGOUKEI
        '
        Me.lblGOUKEI.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGOUKEI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGOUKEI.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGOUKEI.Location = New System.Drawing.Point(610, 146)
        Me.lblGOUKEI.Name = "lblGOUKEI"
        Me.lblGOUKEI.Size = New System.Drawing.Size(102, 34)
        Me.lblGOUKEI.TabIndex = 237
        Me.lblGOUKEI.Text = "1234"
        Me.lblGOUKEI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(714, 126)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(84, 20)
        Me.Label110.TabIndex = 238
        Me.Label110.Text = "残数"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(427, 78)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 20)
        Me.Label3.TabIndex = 239
        Me.Label3.Text = "発注番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHDenp
        '
        Me.txtHDenp.Enabled = False
        Me.txtHDenp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHDenp.Location = New System.Drawing.Point(427, 98)
        Me.txtHDenp.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHDenp.MaxLength = 9
        Me.txtHDenp.Name = "txtHDenp"
        Me.txtHDenp.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtHDenp.NnsDecimal = 0
        Me.txtHDenp.NnsDefault = ""
        Me.txtHDenp.NnsErrValue = False
        Me.txtHDenp.NnsExitCheck = True
        Me.txtHDenp.NnsFormat = ""
        Me.txtHDenp.NnsMaxByte = 9
        Me.txtHDenp.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtHDenp.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHDenp.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtHDenp.NnsMsg = ""
        Me.txtHDenp.NnsNextFocus = True
        Me.txtHDenp.NnsOnlyChar = ""
        Me.txtHDenp.NnsSelAll = True
        Me.txtHDenp.Nnsﾏｲﾅｽ = False
        Me.txtHDenp.ReadOnly = True
        Me.txtHDenp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtHDenp.Size = New System.Drawing.Size(84, 22)
        Me.txtHDenp.TabIndex = 240
        Me.txtHDenp.TabStop = False
        Me.txtHDenp.Text = "12345678"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Location = New System.Drawing.Point(0, 122)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 62)
        Me.Panel1.TabIndex = 241
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Location = New System.Drawing.Point(0, 188)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 260)
        Me.Panel2.TabIndex = 242
        '
        'FrmH8202MT_Item
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(800, 549)
        Me.ControlBox = False
        Me.Controls.Add(Me.CntFP1)
        Me.Controls.Add(Me.cntHp1)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.txtCOLOR)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.txtTANA)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.txtBUMON)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.txtUKIN)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.txtSSIZE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtHinban)
        Me.Controls.Add(Me.lblMaker)
        Me.Controls.Add(Me.txtMaker)
        Me.Controls.Add(Me.lblData06)
        Me.Controls.Add(Me.txtData06)
        Me.Controls.Add(Me.lblData07)
        Me.Controls.Add(Me.txtData07)
        Me.Controls.Add(Me.lblData09)
        Me.Controls.Add(Me.txtData09)
        Me.Controls.Add(Me.lblData08)
        Me.Controls.Add(Me.txtData08)
        Me.Controls.Add(Me.lblData10)
        Me.Controls.Add(Me.txtData10)
        Me.Controls.Add(Me.lblData05)
        Me.Controls.Add(Me.txtData05)
        Me.Controls.Add(Me.lblData04)
        Me.Controls.Add(Me.txtData04)
        Me.Controls.Add(Me.lblData03)
        Me.Controls.Add(Me.txtData03)
        Me.Controls.Add(Me.lblData02)
        Me.Controls.Add(Me.txtData02)
        Me.Controls.Add(Me.lblData01)
        Me.Controls.Add(Me.txtData01)
        Me.Controls.Add(Me.lblData15)
        Me.Controls.Add(Me.txtData15)
        Me.Controls.Add(Me.lblData14)
        Me.Controls.Add(Me.txtData14)
        Me.Controls.Add(Me.lblData13)
        Me.Controls.Add(Me.txtData13)
        Me.Controls.Add(Me.lblData12)
        Me.Controls.Add(Me.txtData12)
        Me.Controls.Add(Me.lblData11)
        Me.Controls.Add(Me.txtData11)
        Me.Controls.Add(Me.lblData20)
        Me.Controls.Add(Me.txtData20)
        Me.Controls.Add(Me.lblData19)
        Me.Controls.Add(Me.txtData19)
        Me.Controls.Add(Me.lblData18)
        Me.Controls.Add(Me.txtData18)
        Me.Controls.Add(Me.lblData17)
        Me.Controls.Add(Me.txtData17)
        Me.Controls.Add(Me.lblData16)
        Me.Controls.Add(Me.txtData16)
        Me.Controls.Add(Me.lblData35)
        Me.Controls.Add(Me.txtData35)
        Me.Controls.Add(Me.lblData34)
        Me.Controls.Add(Me.txtData34)
        Me.Controls.Add(Me.lblData33)
        Me.Controls.Add(Me.txtData33)
        Me.Controls.Add(Me.lblData32)
        Me.Controls.Add(Me.txtData32)
        Me.Controls.Add(Me.lblData31)
        Me.Controls.Add(Me.txtData31)
        Me.Controls.Add(Me.lblData40)
        Me.Controls.Add(Me.txtData40)
        Me.Controls.Add(Me.lblData39)
        Me.Controls.Add(Me.txtData39)
        Me.Controls.Add(Me.lblData38)
        Me.Controls.Add(Me.txtData38)
        Me.Controls.Add(Me.lblData37)
        Me.Controls.Add(Me.txtData37)
        Me.Controls.Add(Me.lblData36)
        Me.Controls.Add(Me.txtData36)
        Me.Controls.Add(Me.lblData25)
        Me.Controls.Add(Me.txtData25)
        Me.Controls.Add(Me.lblData24)
        Me.Controls.Add(Me.txtData24)
        Me.Controls.Add(Me.lblData23)
        Me.Controls.Add(Me.txtData23)
        Me.Controls.Add(Me.lblData22)
        Me.Controls.Add(Me.txtData22)
        Me.Controls.Add(Me.lblData21)
        Me.Controls.Add(Me.txtData21)
        Me.Controls.Add(Me.lblData30)
        Me.Controls.Add(Me.txtData30)
        Me.Controls.Add(Me.lblData29)
        Me.Controls.Add(Me.txtData29)
        Me.Controls.Add(Me.lblData28)
        Me.Controls.Add(Me.txtData28)
        Me.Controls.Add(Me.lblData27)
        Me.Controls.Add(Me.txtData27)
        Me.Controls.Add(Me.lblData26)
        Me.Controls.Add(Me.txtData26)
        Me.Controls.Add(Me.lblData75)
        Me.Controls.Add(Me.txtData75)
        Me.Controls.Add(Me.lblData74)
        Me.Controls.Add(Me.txtData74)
        Me.Controls.Add(Me.lblData73)
        Me.Controls.Add(Me.txtData73)
        Me.Controls.Add(Me.lblData72)
        Me.Controls.Add(Me.txtData72)
        Me.Controls.Add(Me.lblData71)
        Me.Controls.Add(Me.txtData71)
        Me.Controls.Add(Me.lblData80)
        Me.Controls.Add(Me.txtData80)
        Me.Controls.Add(Me.lblData79)
        Me.Controls.Add(Me.txtData79)
        Me.Controls.Add(Me.lblData78)
        Me.Controls.Add(Me.txtData78)
        Me.Controls.Add(Me.lblData77)
        Me.Controls.Add(Me.txtData77)
        Me.Controls.Add(Me.lblData76)
        Me.Controls.Add(Me.txtData76)
        Me.Controls.Add(Me.lblData65)
        Me.Controls.Add(Me.txtData65)
        Me.Controls.Add(Me.lblData64)
        Me.Controls.Add(Me.txtData64)
        Me.Controls.Add(Me.lblData63)
        Me.Controls.Add(Me.txtData63)
        Me.Controls.Add(Me.lblData62)
        Me.Controls.Add(Me.txtData62)
        Me.Controls.Add(Me.lblData61)
        Me.Controls.Add(Me.txtData61)
        Me.Controls.Add(Me.lblData70)
        Me.Controls.Add(Me.txtData70)
        Me.Controls.Add(Me.lblData69)
        Me.Controls.Add(Me.txtData69)
        Me.Controls.Add(Me.lblData68)
        Me.Controls.Add(Me.txtData68)
        Me.Controls.Add(Me.lblData67)
        Me.Controls.Add(Me.txtData67)
        Me.Controls.Add(Me.lblData66)
        Me.Controls.Add(Me.txtData66)
        Me.Controls.Add(Me.lblData55)
        Me.Controls.Add(Me.txtData55)
        Me.Controls.Add(Me.lblData54)
        Me.Controls.Add(Me.txtData54)
        Me.Controls.Add(Me.lblData53)
        Me.Controls.Add(Me.txtData53)
        Me.Controls.Add(Me.lblData52)
        Me.Controls.Add(Me.txtData52)
        Me.Controls.Add(Me.lblData51)
        Me.Controls.Add(Me.txtData51)
        Me.Controls.Add(Me.lblData60)
        Me.Controls.Add(Me.txtData60)
        Me.Controls.Add(Me.lblData59)
        Me.Controls.Add(Me.txtData59)
        Me.Controls.Add(Me.lblData58)
        Me.Controls.Add(Me.txtData58)
        Me.Controls.Add(Me.lblData57)
        Me.Controls.Add(Me.txtData57)
        Me.Controls.Add(Me.lblData56)
        Me.Controls.Add(Me.txtData56)
        Me.Controls.Add(Me.lblData45)
        Me.Controls.Add(Me.txtData45)
        Me.Controls.Add(Me.lblData44)
        Me.Controls.Add(Me.txtData44)
        Me.Controls.Add(Me.lblData43)
        Me.Controls.Add(Me.txtData43)
        Me.Controls.Add(Me.lblData42)
        Me.Controls.Add(Me.txtData42)
        Me.Controls.Add(Me.lblData41)
        Me.Controls.Add(Me.txtData41)
        Me.Controls.Add(Me.lblData50)
        Me.Controls.Add(Me.txtData50)
        Me.Controls.Add(Me.lblData49)
        Me.Controls.Add(Me.txtData49)
        Me.Controls.Add(Me.lblData48)
        Me.Controls.Add(Me.txtData48)
        Me.Controls.Add(Me.lblData47)
        Me.Controls.Add(Me.txtData47)
        Me.Controls.Add(Me.lblData46)
        Me.Controls.Add(Me.txtData46)
        Me.Controls.Add(Me.lblData95)
        Me.Controls.Add(Me.txtData95)
        Me.Controls.Add(Me.lblData94)
        Me.Controls.Add(Me.txtData94)
        Me.Controls.Add(Me.lblData93)
        Me.Controls.Add(Me.txtData93)
        Me.Controls.Add(Me.lblData92)
        Me.Controls.Add(Me.txtData92)
        Me.Controls.Add(Me.lblData91)
        Me.Controls.Add(Me.txtData91)
        Me.Controls.Add(Me.lblData99)
        Me.Controls.Add(Me.txtData99)
        Me.Controls.Add(Me.lblData98)
        Me.Controls.Add(Me.txtData98)
        Me.Controls.Add(Me.lblData97)
        Me.Controls.Add(Me.txtData97)
        Me.Controls.Add(Me.lblData96)
        Me.Controls.Add(Me.txtData96)
        Me.Controls.Add(Me.lblData85)
        Me.Controls.Add(Me.txtData85)
        Me.Controls.Add(Me.lblData84)
        Me.Controls.Add(Me.txtData84)
        Me.Controls.Add(Me.lblData83)
        Me.Controls.Add(Me.txtData83)
        Me.Controls.Add(Me.lblData82)
        Me.Controls.Add(Me.txtData82)
        Me.Controls.Add(Me.lblData81)
        Me.Controls.Add(Me.txtData81)
        Me.Controls.Add(Me.lblData90)
        Me.Controls.Add(Me.txtData90)
        Me.Controls.Add(Me.lblData89)
        Me.Controls.Add(Me.txtData89)
        Me.Controls.Add(Me.lblData88)
        Me.Controls.Add(Me.txtData88)
        Me.Controls.Add(Me.lblData87)
        Me.Controls.Add(Me.txtData87)
        Me.Controls.Add(Me.lblData86)
        Me.Controls.Add(Me.txtData86)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.txtSIIRESU)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.txtHACYUSUU)
        Me.Controls.Add(Me.lblZAN)
        Me.Controls.Add(Me.lblGOUKEI)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtHDenp)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmH8202MT_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "配分確定明細"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblData78 As System.Windows.Forms.Label
    Friend WithEvents txtData78 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData77 As System.Windows.Forms.Label
    Friend WithEvents txtData77 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData76 As System.Windows.Forms.Label
    Friend WithEvents txtData76 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData65 As System.Windows.Forms.Label
    Friend WithEvents txtData65 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData64 As System.Windows.Forms.Label
    Friend WithEvents txtData64 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData63 As System.Windows.Forms.Label
    Friend WithEvents txtData63 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData62 As System.Windows.Forms.Label
    Friend WithEvents txtData62 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData61 As System.Windows.Forms.Label
    Friend WithEvents txtData61 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData70 As System.Windows.Forms.Label
    Friend WithEvents txtData70 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData69 As System.Windows.Forms.Label
    Friend WithEvents txtData69 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData68 As System.Windows.Forms.Label
    Friend WithEvents txtData68 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData67 As System.Windows.Forms.Label
    Friend WithEvents txtData67 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData66 As System.Windows.Forms.Label
    Friend WithEvents txtData66 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData55 As System.Windows.Forms.Label
    Friend WithEvents txtData55 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData54 As System.Windows.Forms.Label
    Friend WithEvents txtData54 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData53 As System.Windows.Forms.Label
    Friend WithEvents txtData53 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData52 As System.Windows.Forms.Label
    Friend WithEvents txtData52 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData51 As System.Windows.Forms.Label
    Friend WithEvents txtData51 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData60 As System.Windows.Forms.Label
    Friend WithEvents txtData60 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData59 As System.Windows.Forms.Label
    Friend WithEvents txtData59 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData58 As System.Windows.Forms.Label
    Friend WithEvents txtData58 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData57 As System.Windows.Forms.Label
    Friend WithEvents txtData57 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData56 As System.Windows.Forms.Label
    Friend WithEvents txtData56 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData45 As System.Windows.Forms.Label
    Friend WithEvents txtData45 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData44 As System.Windows.Forms.Label
    Friend WithEvents txtData44 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData43 As System.Windows.Forms.Label
    Friend WithEvents txtData43 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData42 As System.Windows.Forms.Label
    Friend WithEvents txtData42 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData41 As System.Windows.Forms.Label
    Friend WithEvents txtData41 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData50 As System.Windows.Forms.Label
    Friend WithEvents txtData50 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData49 As System.Windows.Forms.Label
    Friend WithEvents txtData49 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData48 As System.Windows.Forms.Label
    Friend WithEvents txtData48 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData47 As System.Windows.Forms.Label
    Friend WithEvents txtData47 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData46 As System.Windows.Forms.Label
    Friend WithEvents txtData46 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData95 As System.Windows.Forms.Label
    Friend WithEvents txtData95 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData94 As System.Windows.Forms.Label
    Friend WithEvents txtData94 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData93 As System.Windows.Forms.Label
    Friend WithEvents txtData93 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData92 As System.Windows.Forms.Label
    Friend WithEvents txtData92 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData91 As System.Windows.Forms.Label
    Friend WithEvents txtData91 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData99 As System.Windows.Forms.Label
    Friend WithEvents txtData99 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData98 As System.Windows.Forms.Label
    Friend WithEvents txtData98 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData97 As System.Windows.Forms.Label
    Friend WithEvents txtData97 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData96 As System.Windows.Forms.Label
    Friend WithEvents txtData96 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData85 As System.Windows.Forms.Label
    Friend WithEvents txtData85 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData84 As System.Windows.Forms.Label
    Friend WithEvents txtData84 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData83 As System.Windows.Forms.Label
    Friend WithEvents txtData83 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData82 As System.Windows.Forms.Label
    Friend WithEvents txtData82 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData81 As System.Windows.Forms.Label
    Friend WithEvents txtData81 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData90 As System.Windows.Forms.Label
    Friend WithEvents txtData90 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData89 As System.Windows.Forms.Label
    Friend WithEvents txtData89 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData88 As System.Windows.Forms.Label
    Friend WithEvents txtData88 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData87 As System.Windows.Forms.Label
    Friend WithEvents txtData87 As NnsTextBox.NnsTextBox
    Friend WithEvents lblData86 As System.Windows.Forms.Label
    Friend WithEvents txtData86 As NnsTextBox.NnsTextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtSIIRESU As NnsTextBox.NnsTextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents txtHACYUSUU As NnsTextBox.NnsTextBox
    Friend WithEvents lblZAN As System.Windows.Forms.Label
    Friend WithEvents lblGOUKEI As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
End Class
