' Shows or prints an ActiveReports SectionReport that the caller places in Report before the form
' loads, choosing the path from gintPrintType. Type 1 (preview) starts a background STA thread
' that only calls Invoke back onto the viewer, so the report actually runs on the UI thread and
' renders into Viewer1. Type 2 (direct print) runs the report and prints to gstrPrinterNm when
' that printer is installed, or otherwise through the print dialog, then closes the form without
' showing it. Both paths log the title, the print sequence number and the staff code. In preview,
' the F9 and F1 toolbar buttons or keys print through a PrintDialog or close.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports

Public Class mFrmRptPrint
    Const mstrPGMID = "mFrmRptPrint"
    Dim WithEvents btn終了 As New ToolStripButton("F1 終了")
    Dim WithEvents btn印刷 As New ToolStripButton("F9 印刷")

    Delegate Sub CreatereportDelegate()

    ''' <summary>
    ''' Must be set before Load runs, because both print paths dereference it.
    ''' </summary>
    Public Property Report As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Reapplies size and start position from the resolution setting on every invalidate. Case 1
    ''' pins the form to the screen's top-left corner.
    ''' </summary>
    Private Sub mFrmRptPrint_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        With gobj画面
            .Pint画面解像度 = gobjCommDB.Xml初期設定.Xml画面解像度
            .sub画面Check()
            Select Case .PintStartPosition 'フォームの位置
                Case 0 : StartPosition = FormStartPosition.CenterScreen
                Case 1 : StartPosition = FormStartPosition.Manual : Me.Location = New Point(0, 0)
            End Select
            Me.Size = New Size(.PintFrmWidth, .PintFrmHeight)
            Me.Viewer1.Height = .PintVewHeight
            Me.Viewer1.Width = .PintVewWidth
            Me.Viewer1.ReportViewer.Zoom = -2
        End With
    End Sub

    Private Sub mFrmRptPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim thdMain As System.Threading.Thread
        ' Fetches the date and the next print sequence first, so the log lines below carry the
        ' number for this print.
        gobjCommDB.pfcGetSysdate()
        gobjCommDB.pfcGetRrinrSEQ_999()
        ' Resolved here so the direct-print branch can show the chosen printer name on the
        ' caller's header label.
        Dim lbl帳票ヘッダータイトル As Windows.Forms.Label = CType(Control.FromHandle(gHandle), Windows.Forms.Label)
        Select Case gintPrintType
            Case 1  'プレビュー表示の場合
                ' As a background thread it does not keep the process alive. The apartment state
                ' is set before Start, because it cannot be changed once the thread runs.
                thdMain = New System.Threading.Thread(AddressOf subCreateRun_Invoke)
                thdMain.IsBackground = True
                thdMain.SetApartmentState(Threading.ApartmentState.STA)
                thdMain.Start()
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(Replace(gHeaderTitle, "　", ""), " ", "") & _
                                    "プレビュー ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))
            Case 2 '即印字の場合
                Dim bln印字 As Boolean = False
                Viewer1.Document = Me.Report.Document
                gstrIniプリンター = gstrPrinterNm
                ' An empty name or "NON" means no fixed printer. Passing True as the second
                ' argument shows the print dialog.
                If gstrIniプリンター = "" Or gstrIniプリンター = "NON" Then
                    Me.Report.Run(False)
                    GrapeCity.ActiveReports.PrintExtension.Print(Me.Report.Document, True, True, False)   'ローカルならプレビュー表示
                Else
                    '2020/10/305 印字までの時間を掛けない
                    Dim PrinterNames As String

                    ' インストールされているプリンタ名をすべて取得する
                    For Each PrinterNames In PrinterSettings.InstalledPrinters
                        ' Only an exact match against an installed printer name is used. Any other
                        ' value falls through to the dialog path below.
                        If PrinterNames = gstrIniプリンター Then
                            Me.Report.Document.Printer.PrinterName = gstrIniプリンター
                            Me.Report.Run(False)
                            GrapeCity.ActiveReports.PrintExtension.Print(Me.Report.Document, False, False, False)
                            bln印字 = True
                            lbl帳票ヘッダータイトル.Text = "印字：" & gstrPrinterNm & ""
                            Exit For
                        End If
                    Next
                    If bln印字 = False Then
                        Me.Report.Run(False)
                        GrapeCity.ActiveReports.PrintExtension.Print(Me.Report.Document, True, True, False)   'ローカルならプレビュー表示
                    End If
                End If
                ' The form closes inside Load on the direct-print path, so the viewer is never
                ' shown. The log line is written after the close.
                Me.Close()
                gobjCommDB.psbログ出力("mFrmRptPrint," & Replace(Replace(gHeaderTitle, "　", ""), " ", "") & _
                               "即印字 ,文書管理連番 :" & Format(gobjCommDB.mintPrintSEQ_999, "00000000") & ",担当者 : " & Format(glngIni担当者, "####0"))

        End Select
    End Sub

    Private Sub subCreateRun_Invoke()
        ' Invoke blocks this worker thread until subCreateRun finishes on the viewer's UI thread.
        Me.Viewer1.Invoke(New CreatereportDelegate(AddressOf subCreateRun))
    End Sub

    Private Sub subCreateRun()
        Viewer1.Document = Me.Report.Document
        ' gintIniTotalPage = 1 selects Run(True); any other value uses the parameterless Run().
        If gintIniTotalPage = 1 Then
            Me.Report.Run(True)
        Else
            Me.Report.Run()
        End If
    End Sub

    ''' <summary>
    ''' Shown fires once per form instance, so the two buttons are added to the viewer toolbar only
    ''' once.
    ''' </summary>
    Private Sub mFrmRptPrint_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        With Me
            .StartPosition = FormStartPosition.CenterScreen
            .MaximizeBox = False
            .MinimizeBox = False
            .FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            .BringToFront()

            With .Viewer1.Toolbar.ToolStrip
                .Items.Add(btn印刷)
                .Items.Add(btn終了)
            End With
        End With
    End Sub

    Private Sub Viewer1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Viewer1.KeyDown
        If e.KeyCode = Keys.F1 Then     '終了
            Me.Close()
        ElseIf e.KeyCode = Keys.F9 Then
            subPRINT_Go()
        End If
    End Sub

    Private Sub btn印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn印刷.Click
        subPRINT_Go()
    End Sub

    Private Sub btn終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn終了.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a PrintDialog on the viewer document's printer settings. For a document with more than
    ''' one page, it pre-fills the range as all pages; for 3 pages that is From 1 To 3. On OK it
    ''' prints with no second dialog and closes. On cancel the preview stays open.
    ''' </summary>
    Private Sub subPRINT_Go()
        Me.Refresh()

        Dim frm As New PrintDialog

        ''クラスをプロパティにセット（最近の印刷は、これが必要だった？）
        frm.Document = Viewer1.Document.Printer

        '印刷ファイルしない
        frm.AllowPrintToFile = False

        'ページ指定を追加
        If Viewer1.Document.Pages.Count > 1 Then
            frm.AllowSomePages = True
            frm.PrinterSettings.PrintRange = PrintRange.SomePages
            frm.PrinterSettings.FromPage = 1
            frm.PrinterSettings.ToPage = Viewer1.Document.Pages.Count
        End If

        If frm.ShowDialog() = DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            Me.Refresh()                'Cursor 再表示

            GrapeCity.ActiveReports.PrintExtension.Print(Viewer1.Document, False, False, False) '第２引数をFalseにするとダイアログ表示されない

            Cursor = Cursors.Default
            frm = Nothing
            Me.Close()  'コメント化するとプレビュー表示の画面が残る
        End If
        frm = Nothing

    End Sub

    Private Sub onEndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Me.Close()
    End Sub

End Class
