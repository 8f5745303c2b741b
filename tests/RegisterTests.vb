''' <summary>F12 registers the plan; F11 confirms it into transfer slips.</summary>
Public Class RegisterTests

    Private Shared Function Kosu(strHinban As String, strColor As String, strSize As String) As String
        ' Lists the HAIBN_M2 rows of one item as store/KOSU/SUMI/KOSIN, ordered by store and
        ' joined with commas. "1/1/1/0,3/5/1/0" reads as store 1 with 1 unit, SUMI 1 and KOSIN 0,
        ' then store 3 with 5.
        Return String.Join(",", Query("SELECT TENPO, KOSU, SUMI, KOSIN FROM HAIBN_M2 WHERE HINBAN = '" & strHinban & "' AND COLOR = '" & strColor & "' AND SSIZE = '" & strSize & "' ORDER BY TENPO").
                                    Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray)))
    End Function

    <Fact>
    Public Sub F12_RewritesThePlanAsEdited()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        WhenItemDialog(Sub(item)
                                           ' txtData01 is store 2's box and txtData04 is store
                                           ' 7's, matching the store headers 2, 3, 5 and 7 checked
                                           ' at start. SubITEM_COMPUTE refreshes the totals before
                                           ' the dialog's F12 saves.
                                           item.txtData01.Text = "0"
                                           item.txtData04.Text = "4"
                                           item.SubITEM_COMPUTE()
                                           item.CntFP1.cntFkey_Down_Chk(12)
                                       End Sub)
                        DoubleClickRow(frm, gdtbMain.Rows.IndexOf(MainRow("A-100", "BLK", "M")))
                        ' F12 registers the rows and empties the grid. With 10 bought, store 2 at
                        ' 0, store 3 at 5 and store 7 at 4, the main store keeps 10 - 9 = 1, and
                        ' store 2, now 0, has no row left.
                        frm.CntFP.cntFkey_Down_Chk(Const_F12)
                        Assert.Equal(0, frm.dgvMain.Rows.Count)
                        ' Main store 1 keeps the remainder; store 2 had its 3 taken away, store 7 got 4.
                        Assert.Equal("1/1/1/0,3/5/1/0,7/4/1/0", Kosu("A-100", "BLK", "M"))
                        ' Searching again reads the plan back: DATA00 holds the main store's 1,
                        ' and all three items of the order return.
                        Search(frm, "101", "A-100", "5001")
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        Assert.Equal({0, 5, 0, 4, 1}, {row("DATA01"), row("DATA02"), row("DATA03"), row("DATA04"), row("DATA00")}.Select(Function(v) CInt(v)).ToArray())
                        Assert.Equal("済", row("SUMIX"))
                        Assert.Equal(3, gdtbMain.Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub F12_WithAFailingRow_WritesNoRowAfterIt()
        WithProgram(Sub(frm)
                        Search(frm, "101", Nothing, "5001")
                        ' The trigger installed in the second lambda makes every insert of a BLK L
                        ' row fail, so registration stops with the failure message.
                        frm.CntFP.cntFkey_Down_Chk(Const_F12)
                        Assert.Equal({"配分表の登録はできませんでした。"}, Messages)
                        ' WHT M, after the failing BLK L, would gain its main store's row if it were rewritten.
                        Assert.Equal(16L, Scalar("SELECT COUNT(*) FROM HAIBN_M2"))
                    End Sub, Sub() Exec("CREATE TRIGGER FAIL_BLK_L BEFORE INSERT ON HAIBN_M2 FOR EACH ROW IF NEW.COLOR = 'BLK' AND NEW.SSIZE = 'L' THEN SIGNAL SQLSTATE '45000'; END IF"))
    End Sub

    <Fact>
    Public Sub F11_WritesASlipPerStoreCopiesMissingProductsAndConfirms()
        WithProgram(Sub(frm)
                        Search(frm, "101", Nothing, "5001")
                        frm.CntFP.cntFkey_Down_Chk(Const_F11)
                        Assert.Empty(Messages)
                        Assert.Equal(0, frm.dgvMain.Rows.Count)
                        ' The printed rows BLK L (stores 2 and 5) and WHT M (stores 3 and 7) move from main store 1.
                        Dim slips As DataTable = Query("SELECT H.TENPO, H.ATEN, H.SEQ = H.DENP AS SAME, M.JAN, M.KOSU, M.DKEI, M.UKEI FROM IDOTZ_H H JOIN IDOTZ_M M USING (KAISYA, S_DATE, TENPO, KUBN, SEQ) ORDER BY M.JAN, H.ATEN")
                        Assert.Equal({"1/2/1/4901000000012/2.00/2900.00/5800.00", "1/5/1/4901000000012/2.00/2900.00/5800.00",
                                      "1/3/1/4901000000013/4.00/5800.00/11600.00", "1/7/1/4901000000013/4.00/5800.00/11600.00"},
                                     slips.Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray)).ToArray())
                        ' Four stores receive goods, so four distinct slip numbers are expected.
                        Assert.Equal(4, Scalar("SELECT COUNT(DISTINCT SEQ) FROM IDOTZ_H"))
                        ' KOSIN turns 1 only on the printed BLK L rows. BLK M, never printed,
                        ' keeps SUMI 0 and KOSIN 0.
                        Assert.Equal("1/2/1/1,2/2/1/1,5/2/1/1", Kosu("A-100", "BLK", "L"))
                        Assert.Equal("1/2/0/0,2/3/0/0,3/5/0/0", Kosu("A-100", "BLK", "M"))
                        ' Store 2 had BLK L already; stores 5, 3 and 7 get their products copied, queued and logged.
                        Assert.Equal("3/4901000000013,5/4901000000012,7/4901000000013", String.Join(",", Query("SELECT TENPO, CD FROM SYOHN_SEND ORDER BY TENPO").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "/" & r(1))))
                        ' One history row is expected for each of the three stores whose product
                        ' was copied.
                        Assert.Equal(3, Scalar("SELECT COUNT(*) FROM SYOHN_RIREKI"))
                        Assert.Equal(1450, Scalar("SELECT DKIN FROM SYOHN WHERE TENPO = 5 AND CD = 4901000000012"))
                        Search(frm, "101", Nothing, "5001")
                        ' Confirmed items drop out of the search result, so only the unprinted BLK
                        ' M remains.
                        Assert.Equal({"M"}, gdtbMain.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("SSIZE"))).ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub F11_WithoutAPrintedRegisteredRow_IsRefused()
        WithProgram(Sub(frm)
                        ' C-300 is printed, but its product is not registered in the main store.
                        Search(frm, "101", "C-300", Nothing)
                        ' No row is both printed and registered in the main store, so F11 refuses,
                        ' writes no slip and keeps the row on screen.
                        frm.CntFP.cntFkey_Down_Chk(Const_F11)
                        Assert.Equal({"更新データーはありませんでした。"}, Messages)
                        Assert.Equal(1, frm.dgvMain.Rows.Count)
                        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM IDOTZ_H"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub F11_WithAFailingStep_KeepsNothingAndCanRegisterAfter()
        WithProgram(Sub(frm)
                        ' With SYOHN_SEND dropped the queue step fails. The counts below show that
                        ' slips, KOSIN flags and the store-5 product copy are all absent
                        ' afterwards.
                        Search(frm, "101", Nothing, "5001")
                        frm.CntFP.cntFkey_Down_Chk(Const_F11)
                        Assert.Equal({"配分表の更新はできませんでした。"}, Messages)
                        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM IDOTZ_H"))
                        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM HAIBN_M2 WHERE KOSIN = 1"))
                        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM SYOHN WHERE TENPO = 5"))
                        Search(frm, "101", Nothing, "5001")
                        ' F12 still rewrites the plan after the failed F11, as the row count
                        ' rising to 17 shows.
                        frm.CntFP.cntFkey_Down_Chk(Const_F12)
                        Assert.Single(Messages)
                        ' The rewrite adds the main store's row of WHT M, with its remainder 0.
                        Assert.Equal(17L, Scalar("SELECT COUNT(*) FROM HAIBN_M2"))
                    End Sub, Sub() Exec("DROP TABLE SYOHN_SEND"))
    End Sub
End Class
