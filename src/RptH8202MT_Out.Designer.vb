<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptH8202MT_Out
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャはレポート デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.riDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.riPage = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblTENPO = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTENPO_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBUMON = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBUMON_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMAKER = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMAKER_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHINBAN = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCOLOR = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSSIZE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHDENP = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKOSU = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTENPO = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTENPO_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBUMON = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBUMON_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMAKER = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMAKER_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHINBAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCOLOR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSSIZE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHDENP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKOSU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.riDate, Me.riPage, Me.lblTENPO, Me.lblTENPO_NM, Me.lblBUMON, Me.lblBUMON_NM, Me.lblMAKER, Me.lblMAKER_NM, Me.lblHINBAN, Me.lblCOLOR, Me.lblSSIZE, Me.lblHDENP, Me.lblKOSU})
        Me.PageHeader.Height = 1.05!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTENPO, Me.txtTENPO_NM, Me.txtBUMON, Me.txtBUMON_NM, Me.txtMAKER, Me.txtMAKER_NM, Me.txtHINBAN, Me.txtCOLOR, Me.txtSSIZE, Me.txtHDENP, Me.txtKOSU})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'lblTitle
        '
        Me.lblTitle.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Height = 0.4!
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "商 品 配 分 表"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 10.85!
        '
        'riDate
        '
        Me.riDate.FormatString = "{RunDateTime:yyyy/MM/dd}"
        Me.riDate.Height = 0.25!
        Me.riDate.Left = 0!
        Me.riDate.Name = "riDate"
        Me.riDate.Top = 0.45!
        Me.riDate.Width = 1.5!
        '
        'riPage
        '
        Me.riPage.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.riPage.FormatString = "{PageNumber} / {PageCount} 頁"
        Me.riPage.Height = 0.25!
        Me.riPage.Left = 9.35!
        Me.riPage.Name = "riPage"
        Me.riPage.Top = 0.45!
        Me.riPage.Width = 1.5!
        '
        'lblTENPO
        '
        Me.lblTENPO.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.lblTENPO.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTENPO.Height = 0.25!
        Me.lblTENPO.Left = 0!
        Me.lblTENPO.Name = "lblTENPO"
        Me.lblTENPO.Text = "店舗"
        Me.lblTENPO.Top = 0.75!
        Me.lblTENPO.Width = 0.5!
        '
        'lblTENPO_NM
        '
        Me.lblTENPO_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblTENPO_NM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTENPO_NM.Height = 0.25!
        Me.lblTENPO_NM.Left = 0.55!
        Me.lblTENPO_NM.Name = "lblTENPO_NM"
        Me.lblTENPO_NM.Text = "店舗名"
        Me.lblTENPO_NM.Top = 0.75!
        Me.lblTENPO_NM.Width = 1.5!
        '
        'lblBUMON
        '
        Me.lblBUMON.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.lblBUMON.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBUMON.Height = 0.25!
        Me.lblBUMON.Left = 2.1!
        Me.lblBUMON.Name = "lblBUMON"
        Me.lblBUMON.Text = "部門"
        Me.lblBUMON.Top = 0.75!
        Me.lblBUMON.Width = 0.45!
        '
        'lblBUMON_NM
        '
        Me.lblBUMON_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblBUMON_NM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBUMON_NM.Height = 0.25!
        Me.lblBUMON_NM.Left = 2.6!
        Me.lblBUMON_NM.Name = "lblBUMON_NM"
        Me.lblBUMON_NM.Text = "部門名"
        Me.lblBUMON_NM.Top = 0.75!
        Me.lblBUMON_NM.Width = 1.2!
        '
        'lblMAKER
        '
        Me.lblMAKER.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.lblMAKER.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMAKER.Height = 0.25!
        Me.lblMAKER.Left = 3.85!
        Me.lblMAKER.Name = "lblMAKER"
        Me.lblMAKER.Text = "メーカー"
        Me.lblMAKER.Top = 0.75!
        Me.lblMAKER.Width = 0.7!
        '
        'lblMAKER_NM
        '
        Me.lblMAKER_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblMAKER_NM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMAKER_NM.Height = 0.25!
        Me.lblMAKER_NM.Left = 4.6!
        Me.lblMAKER_NM.Name = "lblMAKER_NM"
        Me.lblMAKER_NM.Text = "メーカー名"
        Me.lblMAKER_NM.Top = 0.75!
        Me.lblMAKER_NM.Width = 1.6!
        '
        'lblHINBAN
        '
        Me.lblHINBAN.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblHINBAN.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHINBAN.Height = 0.25!
        Me.lblHINBAN.Left = 6.25!
        Me.lblHINBAN.Name = "lblHINBAN"
        Me.lblHINBAN.Text = "品番"
        Me.lblHINBAN.Top = 0.75!
        Me.lblHINBAN.Width = 1.5!
        '
        'lblCOLOR
        '
        Me.lblCOLOR.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblCOLOR.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCOLOR.Height = 0.25!
        Me.lblCOLOR.Left = 7.8!
        Me.lblCOLOR.Name = "lblCOLOR"
        Me.lblCOLOR.Text = "カラー"
        Me.lblCOLOR.Top = 0.75!
        Me.lblCOLOR.Width = 0.8!
        '
        'lblSSIZE
        '
        Me.lblSSIZE.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.lblSSIZE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSIZE.Height = 0.25!
        Me.lblSSIZE.Left = 8.65!
        Me.lblSSIZE.Name = "lblSSIZE"
        Me.lblSSIZE.Text = "サイズ"
        Me.lblSSIZE.Top = 0.75!
        Me.lblSSIZE.Width = 0.8!
        '
        'lblHDENP
        '
        Me.lblHDENP.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.lblHDENP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHDENP.Height = 0.25!
        Me.lblHDENP.Left = 9.5!
        Me.lblHDENP.Name = "lblHDENP"
        Me.lblHDENP.Text = "発注番号"
        Me.lblHDENP.Top = 0.75!
        Me.lblHDENP.Width = 0.8!
        '
        'lblKOSU
        '
        Me.lblKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.lblKOSU.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKOSU.Height = 0.25!
        Me.lblKOSU.Left = 10.35!
        Me.lblKOSU.Name = "lblKOSU"
        Me.lblKOSU.Text = "数量"
        Me.lblKOSU.Top = 0.75!
        Me.lblKOSU.Width = 0.5!
        '
        'txtTENPO
        '
        Me.txtTENPO.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtTENPO.DataField = "TENPO"
        Me.txtTENPO.Height = 0.25!
        Me.txtTENPO.Left = 0!
        Me.txtTENPO.Name = "txtTENPO"
        Me.txtTENPO.Top = 0!
        Me.txtTENPO.Width = 0.5!
        '
        'txtTENPO_NM
        '
        Me.txtTENPO_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtTENPO_NM.DataField = "TENPO_NM"
        Me.txtTENPO_NM.Height = 0.25!
        Me.txtTENPO_NM.Left = 0.55!
        Me.txtTENPO_NM.Name = "txtTENPO_NM"
        Me.txtTENPO_NM.Top = 0!
        Me.txtTENPO_NM.Width = 1.5!
        '
        'txtBUMON
        '
        Me.txtBUMON.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtBUMON.DataField = "BUMON"
        Me.txtBUMON.Height = 0.25!
        Me.txtBUMON.Left = 2.1!
        Me.txtBUMON.Name = "txtBUMON"
        Me.txtBUMON.Top = 0!
        Me.txtBUMON.Width = 0.45!
        '
        'txtBUMON_NM
        '
        Me.txtBUMON_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtBUMON_NM.DataField = "BUMON_NM"
        Me.txtBUMON_NM.Height = 0.25!
        Me.txtBUMON_NM.Left = 2.6!
        Me.txtBUMON_NM.Name = "txtBUMON_NM"
        Me.txtBUMON_NM.Top = 0!
        Me.txtBUMON_NM.Width = 1.2!
        '
        'txtMAKER
        '
        Me.txtMAKER.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtMAKER.DataField = "MAKER"
        Me.txtMAKER.Height = 0.25!
        Me.txtMAKER.Left = 3.85!
        Me.txtMAKER.Name = "txtMAKER"
        Me.txtMAKER.Top = 0!
        Me.txtMAKER.Width = 0.7!
        '
        'txtMAKER_NM
        '
        Me.txtMAKER_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtMAKER_NM.DataField = "MAKER_NM"
        Me.txtMAKER_NM.Height = 0.25!
        Me.txtMAKER_NM.Left = 4.6!
        Me.txtMAKER_NM.Name = "txtMAKER_NM"
        Me.txtMAKER_NM.Top = 0!
        Me.txtMAKER_NM.Width = 1.6!
        '
        'txtHINBAN
        '
        Me.txtHINBAN.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtHINBAN.DataField = "HINBAN"
        Me.txtHINBAN.Height = 0.25!
        Me.txtHINBAN.Left = 6.25!
        Me.txtHINBAN.Name = "txtHINBAN"
        Me.txtHINBAN.Top = 0!
        Me.txtHINBAN.Width = 1.5!
        '
        'txtCOLOR
        '
        Me.txtCOLOR.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtCOLOR.DataField = "COLOR"
        Me.txtCOLOR.Height = 0.25!
        Me.txtCOLOR.Left = 7.8!
        Me.txtCOLOR.Name = "txtCOLOR"
        Me.txtCOLOR.Top = 0!
        Me.txtCOLOR.Width = 0.8!
        '
        'txtSSIZE
        '
        Me.txtSSIZE.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Left
        Me.txtSSIZE.DataField = "SSIZE"
        Me.txtSSIZE.Height = 0.25!
        Me.txtSSIZE.Left = 8.65!
        Me.txtSSIZE.Name = "txtSSIZE"
        Me.txtSSIZE.Top = 0!
        Me.txtSSIZE.Width = 0.8!
        '
        'txtHDENP
        '
        Me.txtHDENP.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtHDENP.DataField = "HDENP"
        Me.txtHDENP.Height = 0.25!
        Me.txtHDENP.Left = 9.5!
        Me.txtHDENP.Name = "txtHDENP"
        Me.txtHDENP.Top = 0!
        Me.txtHDENP.Width = 0.8!
        '
        'txtKOSU
        '
        Me.txtKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtKOSU.DataField = "KOSU"
        Me.txtKOSU.Height = 0.25!
        Me.txtKOSU.Left = 10.35!
        Me.txtKOSU.Name = "txtKOSU"
        Me.txtKOSU.OutputFormat = "#,##0"
        Me.txtKOSU.Top = 0!
        Me.txtKOSU.Width = 0.5!
        '
        'RptH8202MT_Out
        '
        Me.PageSettings.Margins.Left = 0.4!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 8.27!
        Me.PageSettings.PaperWidth = 11.69!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents riDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents riPage As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblTENPO As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTENPO_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblBUMON As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblBUMON_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMAKER As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMAKER_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblHINBAN As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCOLOR As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSSIZE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblHDENP As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblKOSU As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTENPO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTENPO_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBUMON As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBUMON_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMAKER As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMAKER_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHINBAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCOLOR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSSIZE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHDENP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKOSU As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
