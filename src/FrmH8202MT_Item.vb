Partial Public Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtHDenp As NnsTextBox.NnsTextBox
    Public gblnItem_Ok As Boolean

#Region "画面ロード時の処理 "
    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    Private Sub FrmH8202MT_Item_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '## コントロールの初期表示

        'メーカー
        If gintSwitchMakerSiire = 0 Then
            ' A switch value of 0 shows the maker caption. Any other value shows the supplier
            ' caption.
            lblMaker.Text = "メーカー"
        Else
            lblMaker.Text = "仕入先"
        End If

        'DESIGNERで作成したのを使います。
        cntHp1.mcntHP_Init()

        cntHp1.mcntHP_NAME(0) = "配分確定明細"
        Call cntHp1.mcntHP_Disp()

        'ファンクションキーパネルの初期表示設定
        CntFP1.mcntFP_Init()   'cntFPファンクションキーパネルの表示(cntFuncKeyPanel)
        ' The slot index equals the function key number handled in CntFP1_cntFkey_Down.
        CntFP1.mcntFPintF_FUNC(0) = True
        CntFP1.mcntFPintF_FUNC(Const_F3) = True
        CntFP1.mcntFPstrL_NAME(Const_F3) = "F3"
        CntFP1.mcntFPstrB_NAME(Const_F3) = "中止"
        CntFP1.mcntFPcolBColor(Const_F3) = Color.LightPink
        CntFP1.mcntFPcolFColor(Const_F3) = Color.Red

        CntFP1.mcntFPintF_FUNC(Const_F8) = True
        CntFP1.mcntFPstrL_NAME(Const_F8) = "F8"
        CntFP1.mcntFPstrB_NAME(Const_F8) = "画像"
        CntFP1.mcntFPcolBColor(Const_F8) = gcolBＣＳＶ
        CntFP1.mcntFPcolFColor(Const_F8) = gcolFＣＳＶ

        CntFP1.mcntFPintF_FUNC(Const_F11) = True
        CntFP1.mcntFPstrL_NAME(Const_F11) = "F11"
        CntFP1.mcntFPstrB_NAME(Const_F11) = "未処理"
        CntFP1.mcntFPcolBColor(Const_F11) = Color.Black
        CntFP1.mcntFPcolFColor(Const_F11) = Color.White

        CntFP1.mcntFPintF_FUNC(Const_F12) = True
        CntFP1.mcntFPstrL_NAME(Const_F12) = "F12"
        CntFP1.mcntFPstrB_NAME(Const_F12) = "済み"
        CntFP1.mcntFPcolBColor(Const_F12) = Color.White
        CntFP1.mcntFPcolFColor(Const_F12) = Color.Black
        Call CntFP1.cntsubFP_Disp(1)

    End Sub

#End Region

#Region "画面のキーイベント"
    ''' <summary>
    ''' メニューフォームでのファンクションキーごとの処理
    ''' </summary>
    Private Sub FrmH8202MT_Item_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 To Keys.F24
                '##ファンクションキーパネル以外でもキー処理したい場合は追加してください。
                Call CntFP1.cntFkey_Down_Chk(CInt(e.KeyCode) - Keys.F1 + 1)
        End Select
        ' Every key reaching this handler is marked handled, not only the function keys.
        e.Handled = True    'キーイベントを処理しました。他には渡さない
    End Sub

#End Region

#Region "CntFkey_Down(値は各自設定) "
    Private Sub CntFP1_cntFkey_Down(ByVal e As Integer) Handles CntFP1.cntFkey_Down
        Select Case e
            Case Const_F3
                ' gblnItem_Ok tells the caller whether the row was saved. F3 closes with it False
                ' and leaves the row untouched.
                gblnItem_Ok = False
                Me.Close()

            Case Const_F8
                With gFrmH8410MT
                    .mintMAKER = txtMaker.Text
                    .mstrHINBAN = txtHinban.Text
                    ' The viewer opens modally with the maker and part number currently shown, so
                    ' this dialog waits until the viewer is closed.
                    Call .ShowDialog()
                End With

            Case Const_F11
                Call Subbtn未処理_Click()
                ' A refused save (remainder below 0) keeps the dialog open.
                If CInt(lblZAN.Text) < 0 Then Exit Sub
                gblnItem_Ok = True
                Me.Close()
            Case Const_F12
                Call Subbtn済_Click()
                ' A refused save (remainder below 0) keeps the dialog open.
                If CInt(lblZAN.Text) < 0 Then Exit Sub
                gblnItem_Ok = True
                Me.Close()
        End Select
    End Sub
#End Region


    Public Sub sublblTxtData_Set()

        Dim lint1 As Integer

        ' The global arrays are filled with the controls of gFrmItem, not Me, and are used from 1
        ' to 99. Slot 0 is left unset.
        With gFrmItem

            glblData(1) = .lblData01
            glblData(2) = .lblData02
            glblData(3) = .lblData03
            glblData(4) = .lblData04
            glblData(5) = .lblData05
            glblData(6) = .lblData06
            glblData(7) = .lblData07
            glblData(8) = .lblData08
            glblData(9) = .lblData09
            glblData(10) = .lblData10
            glblData(11) = .lblData11
            glblData(12) = .lblData12
            glblData(13) = .lblData13
            glblData(14) = .lblData14
            glblData(15) = .lblData15
            glblData(16) = .lblData16
            glblData(17) = .lblData17
            glblData(18) = .lblData18
            glblData(19) = .lblData19
            glblData(20) = .lblData20
            glblData(21) = .lblData21
            glblData(22) = .lblData22
            glblData(23) = .lblData23
            glblData(24) = .lblData24
            glblData(25) = .lblData25
            glblData(26) = .lblData26
            glblData(27) = .lblData27
            glblData(28) = .lblData28
            glblData(29) = .lblData29
            glblData(30) = .lblData30
            glblData(31) = .lblData31
            glblData(32) = .lblData32
            glblData(33) = .lblData33
            glblData(34) = .lblData34
            glblData(35) = .lblData35
            glblData(36) = .lblData36
            glblData(37) = .lblData37
            glblData(38) = .lblData38
            glblData(39) = .lblData39
            glblData(40) = .lblData40
            glblData(41) = .lblData41
            glblData(42) = .lblData42
            glblData(43) = .lblData43
            glblData(44) = .lblData44
            glblData(45) = .lblData45
            glblData(46) = .lblData46
            glblData(47) = .lblData47
            glblData(48) = .lblData48
            glblData(49) = .lblData49
            glblData(50) = .lblData50
            glblData(51) = .lblData51
            glblData(52) = .lblData52
            glblData(53) = .lblData53
            glblData(54) = .lblData54
            glblData(55) = .lblData55
            glblData(56) = .lblData56
            glblData(57) = .lblData57
            glblData(58) = .lblData58
            glblData(59) = .lblData59
            glblData(60) = .lblData60
            glblData(61) = .lblData61
            glblData(62) = .lblData62
            glblData(63) = .lblData63
            glblData(64) = .lblData64
            glblData(65) = .lblData65
            glblData(66) = .lblData66
            glblData(67) = .lblData67
            glblData(68) = .lblData68
            glblData(69) = .lblData69
            glblData(70) = .lblData70
            glblData(71) = .lblData71
            glblData(72) = .lblData72
            glblData(73) = .lblData73
            glblData(74) = .lblData74
            glblData(75) = .lblData75
            glblData(76) = .lblData76
            glblData(77) = .lblData77
            glblData(78) = .lblData78
            glblData(79) = .lblData79
            glblData(80) = .lblData80
            glblData(81) = .lblData81
            glblData(82) = .lblData82
            glblData(83) = .lblData83
            glblData(84) = .lblData84
            glblData(85) = .lblData85
            glblData(86) = .lblData86
            glblData(87) = .lblData87
            glblData(88) = .lblData88
            glblData(89) = .lblData89
            glblData(90) = .lblData90
            glblData(91) = .lblData91
            glblData(92) = .lblData92
            glblData(93) = .lblData93
            glblData(94) = .lblData94
            glblData(95) = .lblData95
            glblData(96) = .lblData96
            glblData(97) = .lblData97
            glblData(98) = .lblData98
            glblData(99) = .lblData99

            gtxtData(1) = .txtData01
            gtxtData(2) = .txtData02
            gtxtData(3) = .txtData03
            gtxtData(4) = .txtData04
            gtxtData(5) = .txtData05
            gtxtData(6) = .txtData06
            gtxtData(7) = .txtData07
            gtxtData(8) = .txtData08
            gtxtData(9) = .txtData09
            gtxtData(10) = .txtData10
            gtxtData(11) = .txtData11
            gtxtData(12) = .txtData12
            gtxtData(13) = .txtData13
            gtxtData(14) = .txtData14
            gtxtData(15) = .txtData15
            gtxtData(16) = .txtData16
            gtxtData(17) = .txtData17
            gtxtData(18) = .txtData18
            gtxtData(19) = .txtData19
            gtxtData(20) = .txtData20
            gtxtData(21) = .txtData21
            gtxtData(22) = .txtData22
            gtxtData(23) = .txtData23
            gtxtData(24) = .txtData24
            gtxtData(25) = .txtData25
            gtxtData(26) = .txtData26
            gtxtData(27) = .txtData27
            gtxtData(28) = .txtData28
            gtxtData(29) = .txtData29
            gtxtData(30) = .txtData30
            gtxtData(31) = .txtData31
            gtxtData(32) = .txtData32
            gtxtData(33) = .txtData33
            gtxtData(34) = .txtData34
            gtxtData(35) = .txtData35
            gtxtData(36) = .txtData36
            gtxtData(37) = .txtData37
            gtxtData(38) = .txtData38
            gtxtData(39) = .txtData39
            gtxtData(40) = .txtData40
            gtxtData(41) = .txtData41
            gtxtData(42) = .txtData42
            gtxtData(43) = .txtData43
            gtxtData(44) = .txtData44
            gtxtData(45) = .txtData45
            gtxtData(46) = .txtData46
            gtxtData(47) = .txtData47
            gtxtData(48) = .txtData48
            gtxtData(49) = .txtData49
            gtxtData(50) = .txtData50
            gtxtData(51) = .txtData51
            gtxtData(52) = .txtData52
            gtxtData(53) = .txtData53
            gtxtData(54) = .txtData54
            gtxtData(55) = .txtData55
            gtxtData(56) = .txtData56
            gtxtData(57) = .txtData57
            gtxtData(58) = .txtData58
            gtxtData(59) = .txtData59
            gtxtData(60) = .txtData60
            gtxtData(61) = .txtData61
            gtxtData(62) = .txtData62
            gtxtData(63) = .txtData63
            gtxtData(64) = .txtData64
            gtxtData(65) = .txtData65
            gtxtData(66) = .txtData66
            gtxtData(67) = .txtData67
            gtxtData(68) = .txtData68
            gtxtData(69) = .txtData69
            gtxtData(70) = .txtData70
            gtxtData(71) = .txtData71
            gtxtData(72) = .txtData72
            gtxtData(73) = .txtData73
            gtxtData(74) = .txtData74
            gtxtData(75) = .txtData75
            gtxtData(76) = .txtData76
            gtxtData(77) = .txtData77
            gtxtData(78) = .txtData78
            gtxtData(79) = .txtData79
            gtxtData(80) = .txtData80
            gtxtData(81) = .txtData81
            gtxtData(82) = .txtData82
            gtxtData(83) = .txtData83
            gtxtData(84) = .txtData84
            gtxtData(85) = .txtData85
            gtxtData(86) = .txtData86
            gtxtData(87) = .txtData87
            gtxtData(88) = .txtData88
            gtxtData(89) = .txtData89
            gtxtData(90) = .txtData90
            gtxtData(91) = .txtData91
            gtxtData(92) = .txtData92
            gtxtData(93) = .txtData93
            gtxtData(94) = .txtData94
            gtxtData(95) = .txtData95
            gtxtData(96) = .txtData96
            gtxtData(97) = .txtData97
            gtxtData(98) = .txtData98
            gtxtData(99) = .txtData99

            For lint1 = 1 To 99
                gtxtData(lint1).SelectAll()
                ' Tag holds the store number of each box, and the tab order follows store order
                ' starting at 3.
                gtxtData(lint1).Tag = lint1
                gtxtData(lint1).TabIndex = lint1 + 2
            Next

            For lint1 = 1 To 99
                ' Each box recomputes the totals when it loses focus. Calling this method again on
                ' the same form adds a second handler to every box.
                AddHandler gtxtData(lint1).LostFocus, AddressOf .subTextBox_Lost
            Next

        End With

    End Sub

    Private Sub txtSIIRESU_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIIRESU.Validated

        SubITEM_COMPUTE()

        ' Once the purchased quantity is accepted, the totals are refreshed and entry moves to the
        ' first store box.
        txtData01.Focus()

        Exit Sub

    End Sub

    Public Sub subTextBox_Lost(ByVal sender As Object, ByVal e As System.EventArgs)
        SubITEM_COMPUTE()
    End Sub

    Public Sub SubITEM_COMPUTE()

        Dim lint1 As Integer
        Dim lintGOUKEI As Integer
        Dim lintZAN As Integer

        lintGOUKEI = 0
        lintZAN = 0

        ' Only the first gintTenpo_Max of the 99 boxes are counted. Execute writes the same range,
        ' so the total and the saved columns cover the same stores.
        For lint1 = 1 To gintTenpo_Max
            ' Val reads only the leading number, so a blank or non-numeric box counts as 0 in the
            ' total. CInt then rounds half to even, so "2.5" adds 2.
            lintGOUKEI = lintGOUKEI + CInt(Val(gtxtData(lint1).Text))   '2010/08/23 
        Next

        lblGOUKEI.Text = Format(lintGOUKEI, "0")
        ' Remainder = purchased minus total. For example, purchased 10 with stores 3 and 4 gives a
        ' total of 7 and a remainder of 3, shown in green. Stores 6 and 6 give 12 and -2, shown in
        ' red, and the save is refused. txtSIIRESU may hold a thousands separator, so it goes
        ' through CInt, not Val; left blank, it counts as 0.
        lintZAN = If(txtSIIRESU.Text = "", 0, CInt(txtSIIRESU.Text)) - CInt(lblGOUKEI.Text)

        lblZAN.Text = Format(lintZAN, "0")
        If lintZAN >= 0 Then
            lblZAN.ForeColor = Color.Green
        Else
            lblZAN.ForeColor = Color.Red
        End If

        Exit Sub

    End Sub

#Region "★2010/03/18 "


    Private Sub Subbtn済_Click()
        Execute(True)
    End Sub

    Private Sub Subbtn未処理_Click()
        Execute(False)
    End Sub

    Private Sub Execute(ByVal IsDone As Boolean)

        Dim lint1 As Integer
        Dim lstrColumnName As String
        Dim drwMain As DataRow

        ' F11 or F12 may come while a store box still has the focus, before its LostFocus has
        ' recomputed the total: the save guard brings the total and remainder up to date first.
        SubITEM_COMPUTE()
        If CInt(lblZAN.Text) < 0 Then
            MsgBox("残数＜０の為、登録はできません。", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' The row is changed in place in the shared table, so gintItemRow must point at the item
        ' this dialog was opened for.
        drwMain = gdtbMain.Rows(gintItemRow)

        drwMain.Item("SIIRESUU") = If(txtSIIRESU.Text = "", 0, CInt(txtSIIRESU.Text))

        If IsDone Then
            drwMain.Item("SUMI") = 1
            drwMain.Item("SUMIX") = "済"
        Else
            drwMain.Item("SUMI") = 0
            drwMain.Item("SUMIX") = " "
        End If

        ' DATA00 holds the remainder, and DATA01 onward hold the per-store quantities.
        drwMain.Item("DATA00") = CInt(lblZAN.Text)

        For lint1 = 1 To gintTenpo_Max
            ' The store number is padded to two digits, so store 7 goes to column "DATA07".
            lstrColumnName = "DATA" & Format(lint1, "00")
            ' Read as the totals read them, so a blank box is saved as 0.
            drwMain.Item(lstrColumnName) = CInt(Val(gtxtData(lint1).Text))
        Next

    End Sub

#End Region

End Class
