Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>F6: the allocation list, its preview and printing from the preview.</summary>
Public Class PrintTests

    ''' <summary>
    ''' Rebuilds the page's text as lines. Items that share a top edge form one line, read left to
    ''' right and joined by spaces. Lines follow the order in which GroupBy first meets each top
    ''' edge. For example, "2" at left 0 and "渋谷店" at left 20 on the same top give "2 渋谷店".
    ''' </summary>
    Private Shared Function Lines(page As Page) As String()
        Return page.Items.GroupBy(Function(i) i.Bounds.Top).Select(Function(g) String.Join(" ", g.OrderBy(Function(i) i.Bounds.Left).Select(Function(i) i.Text))).ToArray()
    End Function

    ''' <summary>Runs act on the preview once its report has run.</summary>
    Private Shared Sub WhenPreviewed(act As Action(Of mFrmRptPrint))
        ' Returns False, leaving act unrun, until the opened window is the report preview and its
        ' viewer's document holds at least one page. This way act only ever sees a rendered
        ' report.
        WhenOpen(Function(f)
                     Dim frm = TryCast(f, mFrmRptPrint)
                     If frm Is Nothing OrElse frm.Viewer1.Document Is Nothing OrElse frm.Viewer1.Document.Pages.Count = 0 Then Return False
                     act(frm)
                     Return True
                 End Function)
    End Sub

    <Fact>
    Public Sub F6_PreviewsOneLinePerStoreAndMarksTheRowsPrinted()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        Dim strLines() As String = Nothing
                        Dim strMsg As String = Nothing
                        ' The handler is set before F6 is pressed because the values it captures
                        ' are already there when F6 returns. The message is read while the preview
                        ' is still open, so it holds the in-progress text, and closing the preview
                        ' lets F6 finish.
                        WhenPreviewed(Sub(rpt)
                                          strLines = Lines(rpt.Viewer1.Document.Pages(0))
                                          strMsg = gcntFPmsg(frm)
                                          rpt.Close()
                                      End Sub)
                        frm.CntFP.cntFkey_Down_Chk(Const_F6)
                        Assert.Equal("商 品 配 分 表", strLines(0))
                        Assert.Equal("プリント中です。しばらくお待ちください。", strMsg)
                        ' Sorted by department, maker, item, colour, size, order number and store.
                        Assert.Equal({"2 渋谷店 10 婦人服 101 アルファ商事 A-100 BLK L 5001 2",
                                      "5 池袋店 10 婦人服 101 アルファ商事 A-100 BLK L 5001 2",
                                      "2 渋谷店 10 婦人服 101 アルファ商事 A-100 BLK M 5001 3",
                                      "3 新宿店 10 婦人服 101 アルファ商事 A-100 BLK M 5001 5",
                                      "3 新宿店 10 婦人服 101 アルファ商事 A-100 WHT M 5001 4",
                                      "7 横浜店 10 婦人服 101 アルファ商事 A-100 WHT M 5001 4"}, strLines.Skip(3).ToArray())
                        ' Printing marks the printed item: its SUMIX becomes 済, its grid row turns
                        ' LemonChiffon, and the panel message has moved on to the finished text.
                        Dim row As DataRow = MainRow("A-100", "BLK", "M")
                        Assert.Equal("済", row("SUMIX"))
                        Assert.Equal(Color.LemonChiffon, frm.dgvMain.Rows(gdtbMain.Rows.IndexOf(row)).DefaultCellStyle.BackColor)
                        Assert.Equal("プリントが終了しました。", gcntFPmsg(frm))
                    End Sub)
    End Sub

    ''' <summary>
    ''' Reads the message field of the main screen's function-key panel.
    ''' </summary>
    Private Shared Function gcntFPmsg(frm As mFrmH8202MT) As String
        Return frm.CntFP.mcntFPstrMsg
    End Function

    <Fact>
    Public Sub F6_WithNoRowTicked_IsRefused()
        WithProgram(Sub(frm)
                        Search(frm, "101", "A-100", "5001")
                        For Each row As DataRow In gdtbMain.Rows
                            ' With IsTarget cleared on every row nothing is picked for printing,
                            ' so F6 must show the refusal and leave SUMI at 0.
                            row("IsTarget") = 0
                        Next
                        frm.CntFP.cntFkey_Down_Chk(Const_F6)
                        Assert.Equal({"プリント対象を選択してください。"}, Messages)
                        Assert.Equal(0, CInt(MainRow("A-100", "BLK", "M")("SUMI")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Preview_F9_PrintsEveryPageThroughTheDocumentsPrinter()
        WithProgram(Sub(frm)
                        Search(frm, "101", Nothing, "5001")
                        ' PreviewPrintController renders each printed page to an image in memory
                        ' instead of a printer, so the pages can be counted and inspected.
                        Dim ctlPreview As New PreviewPrintController
                        Dim intPages As Integer
                        Dim blnClosed As Boolean
                        WhenPreviewed(Sub(rpt)
                                          intPages = rpt.Viewer1.Document.Pages.Count
                                          rpt.Viewer1.Document.Printer.PrintController = ctlPreview
                                          WhenOpen(Function(dlg)
                                                       ' Clicks the accept button of the dialog that F9
                                                       ' opens; any other window is left alone by returning
                                                       ' False.
                                                       If dlg.GetType().Name <> "DialogForm" Then Return False
                                                       CType(dlg.AcceptButton, Button).PerformClick()
                                                       Return True
                                                   End Function)
                                          PressKey(rpt.Viewer1, Keys.F9)
                                          ' After F9 the preview is expected to be closed or at
                                          ' least hidden.
                                          blnClosed = rpt.IsDisposed OrElse Not rpt.Visible
                                      End Sub)
                        frm.CntFP.cntFkey_Down_Chk(Const_F6)
                        Assert.True(blnClosed)
                        Dim pages() As PreviewPageInfo = ctlPreview.GetPreviewPageInfo()
                        ' Every page of the previewed document must reach the document's printer.
                        Assert.Equal(intPages, pages.Length)
                        Dim bmp As New Bitmap(pages(0).Image)
                        Dim intDark As Integer = 0
                        ' Samples every second pixel in each direction and counts those with
                        ' brightness under 0.5. More than 100 dark samples shows the first page is
                        ' not blank.
                        For x As Integer = 0 To bmp.Width - 1 Step 2
                            For y As Integer = 0 To bmp.Height - 1 Step 2
                                If bmp.GetPixel(x, y).GetBrightness() < 0.5 Then intDark += 1
                            Next
                        Next
                        Assert.True(intDark > 100, "the page holds drawn text")
                    End Sub)
    End Sub
End Class
