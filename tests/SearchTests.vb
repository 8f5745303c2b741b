''' <summary>Search, the allocation dialog and F3 on the main screen.</summary>
Public Class SearchTests

    <Fact>
    Public Sub Search_FillsOneRowPerItemWithTheStoresQuantities()
        WithProgram(Sub(frm)
                        ' Order 5001 for maker 101 and item A-100 yields one grid row per item,
                        ' colour and size: three here.
                        Search(frm, "101", "A-100", "5001")
                        Assert.Equal(3, gdtbMain.Rows.Count)
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        ' Stores 2 and 3 hold 3 and 5 of the 10 bought; the main store's 2 is the remainder.
                        Assert.Equal({3, 5, 0, 0, 2}, {row("DATA01"), row("DATA02"), row("DATA03"), row("DATA04"), row("DATA00")}.Select(Function(v) CInt(v)).ToArray())
                        Assert.Equal("婦人服", row("BUMON_NM"))
                        Assert.Equal("アルファ商事", row("MAKER_NM"))
                        ' BLK L was printed, so it shows 済 and the same LemonChiffon row colour
                        ' that F6 gives.
                        Assert.Equal("済", MainRow("A-100", "BLK", "L")("SUMIX"))
                        Assert.Equal(Color.LemonChiffon, frm.dgvMain.Rows(gdtbMain.Rows.IndexOf(MainRow("A-100", "BLK", "L"))).DefaultCellStyle.BackColor)
                        ' Once a search returns rows, the filter inputs lock and F6, F11 and F12
                        ' become available; F3 reverses this, as F3_ClearsTheScreen checks.
                        Assert.False(frm.txtMAKER.Enabled Or frm.cbHinban.Enabled Or frm.cbHDenp.Enabled)
                        Assert.True(frm.CntFP.mcntFPintF_FUNC(Const_F6) And frm.CntFP.mcntFPintF_FUNC(Const_F11) And frm.CntFP.mcntFPintF_FUNC(Const_F12))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Search_MarksARowWhoseProductIsMissingAndMatchesAnEmptyColour()
        WithProgram(Sub(frm)
                        Search(frm, "101", Nothing, "5002")
                        Assert.Equal(2, gdtbMain.Rows.Count)
                        ' C-300 NAV F has no registered product, so SERR is 1 and its row is
                        ' LightPink. B-200, with empty colour and size, is still matched and has
                        ' SERR 0.
                        Dim missing As DataRow = MainRow("C-300", "NAV", "F")
                        Assert.Equal(1, missing("SERR"))
                        Assert.Equal(Color.LightPink, frm.dgvMain.Rows(gdtbMain.Rows.IndexOf(missing)).DefaultCellStyle.BackColor)
                        Assert.Equal(0, MainRow("B-200", "", "")("SERR"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Search_WithNoRows_SaysSoAndKeepsTheKeysOff()
        WithProgram(Sub(frm)
                        Search(frm, "101", "Z-999", Nothing)
                        ' The no-data message also lists the search keys, as in 品番 : Z-999. The
                        ' function keys stay off and the filter inputs stay editable.
                        Assert.Single(Messages)
                        Assert.StartsWith("配分データはありませんでした。", Messages(0))
                        Assert.Contains("品番 : Z-999", Messages(0))
                        Assert.False(frm.CntFP.mcntFPintF_FUNC(Const_F6) Or frm.CntFP.mcntFPintF_FUNC(Const_F12))
                        Assert.True(frm.txtMAKER.Enabled)
                        ' A maker that is not a number, as pasted, is searched as maker 0.
                        Search(frm, "A1", Nothing, "5001")
                        ' Messages keeps the earlier message, so the second search's text is at
                        ' index 1.
                        Assert.Contains("メーカー : 0", Messages(1))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Search_WithoutATickedFilter_IsRefused()
        WithProgram(Sub(frm)
                        ' With neither item nor order number given, the search is refused and the
                        ' grid stays empty.
                        Search(frm, "101", Nothing, Nothing)
                        Assert.Equal({"品番か発注番号を入力してください。"}, Messages)
                        Assert.Equal(0, gdtbMain.Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Dialog_F12_WritesTheStoresBackAndMarksTheRowPrinted()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        WhenItemDialog(Sub(item)
                                           Assert.Equal("A-100", item.txtHinban.Text)
                                           Assert.Equal("2", item.lblData01.Text)
                                           Assert.False(item.txtData05.Visible)
                                           ' Setting store 5's box to 1 makes the total 3 + 5 + 1
                                           ' = 9, under the 10 bought, so the remainder label
                                           ' turns green.
                                           item.txtData03.Text = "1"
                                           item.SubITEM_COMPUTE()
                                           Assert.Equal("9", item.lblGOUKEI.Text)
                                           Assert.Equal(Color.Green, item.lblZAN.ForeColor)
                                           PressKey(item, Keys.F12)
                                       End Sub)
                        ' The row is checked after the double-click returns, by which time the
                        ' dialog has saved.
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(row))
                        ' The remainder DATA00 drops from 2 to 1 as store 5 takes 1, and SUMI 1
                        ' with 済 marks the row printed.
                        Assert.Equal({3, 5, 1, 0, 1}, {row("DATA01"), row("DATA02"), row("DATA03"), row("DATA04"), row("DATA00")}.Select(Function(v) CInt(v)).ToArray())
                        Assert.Equal(1, row("SUMI"))
                        Assert.Equal("済", row("SUMIX"))
                        Assert.Equal(0, gintItemRow)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Dialog_BelowZero_RefusesTheSaveAndStaysOpen()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        Dim blnStillOpen As Boolean
                        WhenItemDialog(Sub(item)
                                           ' F12 comes while the box just typed in still has the focus.
                                           item.txtData04.Focus()
                                           ' Typing 9 into store 7's box gives 3 + 5 + 9 = 17
                                           ' against 10 bought, a remainder of -7 shown in red.
                                           ' F12 then refuses, and the dialog stays open.
                                           TypeKeys(item, Keys.D9, Keys.F12)
                                           Assert.Equal(Color.Red, item.lblZAN.ForeColor)
                                           blnStillOpen = item.Visible
                                           ' F3 closes the dialog without saving, so the row keeps
                                           ' DATA04 0 and SUMI 0.
                                           item.CntFP1.cntFkey_Down_Chk(3)
                                       End Sub)
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(row))
                        Assert.Equal({"残数＜０の為、登録はできません。"}, Messages)
                        Assert.True(blnStillOpen)
                        Assert.Equal(0, CInt(row("DATA04")))
                        Assert.Equal(0, CInt(row("SUMI")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Dialog_StoreBoxes_RefuseLettersAndEnterMovesOn()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        WhenItemDialog(Sub(item)
                                           item.txtData01.Focus()
                                           ' X is rejected in a numeric box, so store 2 stays 3.
                                           ' Enter moves to store 3's box, where typing 1 replaces
                                           ' its 5, leaving a remainder of 10 - 3 - 1 = 6.
                                           TypeKeys(item, Keys.X, Keys.Enter, Keys.D1, Keys.F12)
                                       End Sub)
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(row))
                        Assert.Empty(Messages)
                        Assert.Equal({3, 1, 6, 1}, {row("DATA01"), row("DATA02"), row("DATA00"), row("SUMI")}.Select(Function(v) CInt(v)).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub Dialog_BlankBoxes_CountAsZero()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        WhenItemDialog(Sub(item)
                                           ' A blank purchased quantity leaves 0 - 8: the save is refused.
                                           item.txtSIIRESU.Focus()
                                           ' After the refused F12 the focus is still in the
                                           ' purchased box, so 1 and 0 type 10 back in.
                                           TypeKeys(item, Keys.Back, Keys.F12, Keys.D1, Keys.D0)
                                           item.txtData01.Focus()
                                           ' Blanking store 2's box counts it as 0, so 10 - 0 - 5
                                           ' leaves 5 and this F12 saves. The only message is the
                                           ' earlier refusal.
                                           TypeKeys(item, Keys.Back, Keys.F12)
                                       End Sub)
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(row))
                        Assert.Equal({"残数＜０の為、登録はできません。"}, Messages)
                        Assert.Equal({10, 0, 5, 5, 1}, {row("SIIRESUU"), row("DATA01"), row("DATA02"), row("DATA00"), row("SUMI")}.Select(Function(v) CInt(v)).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub F3_ClearsTheScreen()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        ' F3 empties the grid and the maker box, re-enables and ticks both
                        ' filters, and turns F6, F11 and F12 off again.
                        frm.CntFP.cntFkey_Down_Chk(Const_F3)
                        Assert.Equal(0, frm.dgvMain.Rows.Count)
                        Assert.Equal("", frm.txtMAKER.Text)
                        Assert.True(frm.txtMAKER.Enabled And frm.cbHinban.Checked And frm.cbHDenp.Checked)
                        Assert.False(frm.CntFP.mcntFPintF_FUNC(Const_F6) Or frm.CntFP.mcntFPintF_FUNC(Const_F11) Or frm.CntFP.mcntFPintF_FUNC(Const_F12))
                    End Sub)
    End Sub
    <Fact>
    Public Sub Dialog_F11_WritesTheStoresAndClearsThePrintedMark()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "L")
                        WhenItemDialog(Sub(item)
                                           ' Buying 7 against BLK L's two stores of 2 each leaves
                                           ' 7 - 4 = 3 for the main store.
                                           item.txtSIIRESU.Text = "7"
                                           item.SubITEM_COMPUTE()
                                           ' F11 in the dialog also saves the quantities, but it
                                           ' resets SUMI to 0 and SUMIX to a blank.
                                           PressKey(item, Keys.F11)
                                       End Sub)
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(row))
                        Assert.Equal({7, 3, 0, "0", " "}, {row("SIIRESUU"), row("DATA00"), row("SUMI"), row("DATA02").ToString(), row("SUMIX")})
                    End Sub)
    End Sub

    <Fact>
    Public Sub Dialog_F8_ShowsTheItemInTheImageViewer()
        WithProgram(Sub(frm)
                        Search(frm, "102", "D-400", Nothing)
                        Dim strShown As String = Nothing
                        WhenItemDialog(Sub(item)
                                           ' Catches the image viewer opened by F8, records the
                                           ' maker and item it was given, and closes it. The
                                           ' dialog is then left with F3.
                                           WhenOpen(Function(v)
                                                        Dim viewer = TryCast(v, H8410MT.frmH8410MT)
                                                        If viewer Is Nothing Then Return False
                                                        strShown = viewer.mintMAKER & " " & viewer.mstrHINBAN
                                                        viewer.Close()
                                                        Return True
                                                    End Function)
                                           PressKey(item, Keys.F8)
                                           item.CntFP1.cntFkey_Down_Chk(3)
                                       End Sub)
                        DoubleClickRow(frm, 0)
                        Assert.Equal("102 D-400", strShown)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Enter_MovesToTheNextControl()
        WithProgram(Sub(frm)
                        ' The window is activated and pending messages are pumped, so the focus is
                        ' real before Enter is sent.
                        frm.Activate()
                        frm.txtMAKER.Focus()
                        Pump()
                        PressKey(frm, Keys.Enter)
                        Assert.Same(frm.cbHinban, frm.ActiveControl)
                    End Sub)
    End Sub
End Class
