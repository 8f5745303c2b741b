' Stand-in for GrapeCity ActiveReports, which no registry serves: a section report that lays its bound
' rows into pages, the document that holds those pages and prints them through a PrintDocument, the
' print call, the viewer control, and the PDF export settings. Only what H8202MT and its report use.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Class PageSettings
        ''' <summary>Paper size and margins, in inches.</summary>
        Public PaperWidth As Single = 11.69!
        Public PaperHeight As Single = 8.27!
        Public Margins As New Margins(0.4!, 0.4!, 0.4!, 0.4!)
    End Class

    Public Class Margins
        Public Left, Right, Top, Bottom As Single

        Public Sub New(sngLeft As Single, sngRight As Single, sngTop As Single, sngBottom As Single)
            Left = sngLeft : Right = sngRight : Top = sngTop : Bottom = sngBottom
        End Sub
    End Class

    ''' <summary>
    ''' A report of sections. Run lays the rows of DataSource (a DataTable) into Document's pages: the page
    ''' header at the top of each page, one detail band a row, the page footer at the bottom of each page.
    ''' </summary>
    Public Class SectionReport
        Inherits Component

        Public Property DataSource As Object
        Public ReadOnly Property Document As New SectionDocument
        Public ReadOnly Property Sections As New List(Of SectionReportModel.Section)
        Public ReadOnly Property PageSettings As New PageSettings

        Public Sub Run()
            Run(False)
        End Sub

        Public Sub Run(syncDocument As Boolean)
            ' Sections.Find takes only the first page header, detail and page footer.
            ' ActiveReports also runs report headers and footers, group sections and subreports,
            ' which this stub cannot lay out.
            Dim header As Section = Sections.Find(Function(s) TypeOf s Is PageHeader)
            Dim detail As Section = Sections.Find(Function(s) TypeOf s Is Detail)
            Dim footer As Section = Sections.Find(Function(s) TypeOf s Is PageFooter)
            Dim sngBottom As Single = PageSettings.PaperHeight - PageSettings.Margins.Bottom - If(footer Is Nothing, 0, footer.Height)
            Dim page As Page = Nothing
            Dim sngX As Single = PageSettings.Margins.Left
            Dim sngY As Single
            Dim datRun As Date = Now

            Document.Pages.Clear()
            Dim NewPage = Sub()
                              If page IsNot Nothing AndAlso footer IsNot Nothing Then footer.Lay(page, Nothing, sngX, sngBottom)
                              page = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
                              Document.Pages.Add(page)
                              sngY = PageSettings.Margins.Top
                              If header IsNot Nothing Then sngY += header.Lay(page, Nothing, sngX, sngY)
                          End Sub
            NewPage()
            If detail IsNot Nothing AndAlso DataSource IsNot Nothing Then
                ' DataSource is cast to DataTable, so a DataSet, DataView or other list that
                ' ActiveReports would bind throws an InvalidCastException here.
                For Each row As DataRow In CType(DataSource, DataTable).Rows
                    If sngY + detail.Height > sngBottom Then NewPage()
                    sngY += detail.Lay(page, row, sngX, sngY)
                Next
            End If
            If footer IsNot Nothing Then footer.Lay(page, Nothing, sngX, sngBottom)

            ' Page numbers and the run date are known only now.
            For intPage As Integer = 0 To Document.Pages.Count - 1
                For Each item As PageItem In Document.Pages(intPage).Items
                    If item.FormatString IsNot Nothing Then item.Text = ReportInfo.Resolve(item.FormatString, intPage + 1, Document.Pages.Count, datRun)
                Next
            Next
            Document.OnPagesChanged()
        End Sub
    End Class

    Public Class Printer
        Inherits PrintDocument

        Private Const C_DPI As Integer = 200
        Private ReadOnly mDocument As SectionDocument
        Private mintPage, mintLast As Integer

        Friend Sub New(document As SectionDocument)
            mDocument = document
        End Sub

        Public Property PrinterName As String
            Get
                Return PrinterSettings.PrinterName
            End Get
            Set(value As String)
                PrinterSettings.PrinterName = value
            End Set
        End Property

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            mintPage = 0
            mintLast = mDocument.Pages.Count - 1
            If PrinterSettings.PrintRange = PrintRange.SomePages Then
                mintPage = Math.Max(PrinterSettings.FromPage - 1, 0)
                mintLast = Math.Min(PrinterSettings.ToPage - 1, mintLast)
            End If
            If mintPage > mintLast Then
                e.Cancel = True
            Else
                ' Mono's print path to CUPS sizes the whole job's paper from DefaultPageSettings.
                DefaultPageSettings.Landscape = mDocument.Pages(mintPage).Width > mDocument.Pages(mintPage).Height
            End If
        End Sub

        Protected Overrides Sub OnQueryPageSettings(e As QueryPageSettingsEventArgs)
            MyBase.OnQueryPageSettings(e)
            e.PageSettings.Landscape = mDocument.Pages(mintPage).Width > mDocument.Pages(mintPage).Height
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            ' The page is drawn into an image of C_DPI dots an inch, laid on the printer's graphics in
            ' hundredths of an inch: Mono's print path to CUPS places images truly, but not text.
            Dim page As Page = mDocument.Pages(mintPage)
            Using bmp As New Bitmap(CInt(page.Width * C_DPI), CInt(page.Height * C_DPI))
                bmp.SetResolution(C_DPI, C_DPI)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    page.Draw(g, 0, 0, C_DPI)
                End Using
                e.Graphics.DrawImage(bmp, 0, 0, page.Width * 100, page.Height * 100)
            End Using
            mintPage += 1
            e.HasMorePages = mintPage <= mintLast
        End Sub
    End Class

    Public Module PrintExtension
        ''' <summary>Prints every page of the document through its Printer; False when the dialog is cancelled.</summary>
        Public Function Print(document As SectionDocument, showPrintDialog As Boolean, showPrintProgressDialog As Boolean, usePrintingThread As Boolean) As Boolean
            If showPrintDialog Then
                Using dlg As New PrintDialog With {.Document = document.Printer, .AllowSomePages = True}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return False
                End Using
            End If
            If showPrintProgressDialog Then
                document.Printer.PrintController = New PrintControllerWithStatusDialog(document.Printer.PrintController)
            End If
            document.Printer.Print()
            Return True
        End Function
    End Module

End Namespace

Namespace GrapeCity.ActiveReports.Document

    ''' <summary>The pages of a run report.</summary>
    Public Class SectionDocument
        Public ReadOnly Property Pages As New PagesCollection
        Public ReadOnly Property Printer As Printer

        ''' <summary>Raised when a run has laid out its pages.</summary>
        Public Event PagesChanged As EventHandler

        Public Sub New()
            Printer = New Printer(Me)
        End Sub

        Friend Sub OnPagesChanged()
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    Public Class PagesCollection
        Inherits List(Of Page)
    End Class

    ''' <summary>A text laid on a page; positions and sizes in inches.</summary>
    Public Class PageItem
        Public Text As String
        Public FormatString As String
        Public Bounds As RectangleF
        Public Font As Font
        Public Alignment As TextAlignment
    End Class

    Public Class Page
        Public ReadOnly Width, Height As Single
        Public ReadOnly Items As New List(Of PageItem)

        Public Sub New(sngWidth As Single, sngHeight As Single)
            Width = sngWidth
            Height = sngHeight
        End Sub

        ''' <summary>Draws the page with its top left corner at (x, y), sngScale device units an inch.</summary>
        Public Sub Draw(g As Graphics, x As Single, y As Single, sngScale As Single)
            For Each item As PageItem In Items
                Dim rect As New RectangleF(x + item.Bounds.X * sngScale, y + item.Bounds.Y * sngScale, item.Bounds.Width * sngScale, item.Bounds.Height * sngScale)
                Using fnt As New Font(item.Font.FontFamily, item.Font.SizeInPoints / 72 * sngScale, item.Font.Style, GraphicsUnit.World),
                      fmt As New StringFormat With {.Alignment = CType(item.Alignment, StringAlignment), .LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}
                    g.DrawString(item.Text, fnt, Brushes.Black, rect, fmt)
                End Using
            Next
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum TextAlignment
        Left = StringAlignment.Near
        Center = StringAlignment.Center
        Right = StringAlignment.Far
    End Enum

    ''' <summary>A control of a section; positions and sizes in inches.</summary>
    Public MustInherit Class ARControl
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Font As New Font("MS UI Gothic", 9)
        Public Property Alignment As TextAlignment

        Friend MustOverride Function Value(row As DataRow) As String

        Friend Overridable ReadOnly Property FormatStringOf As String
            Get
                Return Nothing
            End Get
        End Property
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String

        Friend Overrides Function Value(row As DataRow) As String
            Return Text
        End Function
    End Class

    ''' <summary>Shows the field DataField of the row, formatted with OutputFormat.</summary>
    Public Class TextBox
        Inherits ARControl
        Public Property DataField As String
        Public Property OutputFormat As String

        Friend Overrides Function Value(row As DataRow) As String
            If row Is Nothing OrElse IsDBNull(row(DataField)) Then Return ""
            Return If(String.IsNullOrEmpty(OutputFormat), row(DataField).ToString(), Format(row(DataField), OutputFormat))
        End Function
    End Class

    ''' <summary>FormatString with {PageNumber}, {PageCount} and {RunDateTime:format}.</summary>
    Public Class ReportInfo
        Inherits ARControl
        Public Property FormatString As String

        Friend Overrides Function Value(row As DataRow) As String
            Return ""
        End Function

        Friend Overrides ReadOnly Property FormatStringOf As String
            Get
                Return FormatString
            End Get
        End Property

        Friend Shared Function Resolve(strFormat As String, intPage As Integer, intPages As Integer, datRun As Date) As String
            Return Regex.Replace(strFormat, "\{(\w+)(?::([^}]*))?\}",
                                 Function(m)
                                     Select Case m.Groups(1).Value
                                         Case "PageNumber" : Return intPage.ToString()
                                         Case "PageCount" : Return intPages.ToString()
                                         Case "RunDateTime" : Return Format(datRun, If(m.Groups(2).Success, m.Groups(2).Value, "yyyy/MM/dd HH:mm"))
                                     End Select
                                     Return m.Value
                                 End Function)
        End Function
    End Class

    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public ReadOnly Property Controls As New List(Of ARControl)

        ''' <summary>Lays the section's controls on the page at (sngX, sngY), with the row's fields; returns its height.</summary>
        Friend Function Lay(page As Page, row As DataRow, sngX As Single, sngY As Single) As Single
            For Each ctl As ARControl In Controls
                page.Items.Add(New PageItem With {.Text = ctl.Value(row), .FormatString = ctl.FormatStringOf, .Font = ctl.Font, .Alignment = ctl.Alignment,
                                                  .Bounds = New RectangleF(sngX + ctl.Left, sngY + ctl.Top, ctl.Width, ctl.Height)})
            Next
            Return Height
        End Function
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class ReportViewerSettings
        Public CurrentPage As Integer
        Public MultiplePageCols As Integer
        Public MultiplePageRows As Integer
        Public ViewType As GrapeCity.Viewer.Common.Model.ViewType
        ''' <summary>A factor of the page's size; 0 or less fits the whole page into the viewer.</summary>
        Public Zoom As Single
    End Class

    Public Class TableOfContentsSettings
        Public Text As String
        Public Width As Integer
    End Class

    Public Class ViewerToolbar
        Public ReadOnly ToolStrip As New ToolStrip With {.Dock = DockStyle.Top}
    End Class

    ''' <summary>Shows the current page of its document, with buttons for the previous and next page.</summary>
    Public Class Viewer
        Inherits Control

        Private mDocument As SectionDocument
        Public ReadOnly ReportViewer As New ReportViewerSettings
        ''' <summary>
        ''' These settings are held but never read, because this stub draws no table of contents
        ''' pane, unlike the ActiveReports viewer.
        ''' </summary>
        Public ReadOnly TableOfContents As New TableOfContentsSettings
        Public ReadOnly Toolbar As New ViewerToolbar
        Private ReadOnly mlblPage As New ToolStripLabel

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            TabStop = True
            ' Only previous and next buttons and a page label are built. The ActiveReports viewer
            ' toolbar also offers print, zoom and find.
            Toolbar.ToolStrip.Items.Add("◀", Nothing, Sub() ShowPage(ReportViewer.CurrentPage - 1))
            Toolbar.ToolStrip.Items.Add(mlblPage)
            Toolbar.ToolStrip.Items.Add("▶", Nothing, Sub() ShowPage(ReportViewer.CurrentPage + 1))
            Controls.Add(Toolbar.ToolStrip)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return mDocument
            End Get
            Set(value As SectionDocument)
                If mDocument IsNot Nothing Then RemoveHandler mDocument.PagesChanged, AddressOf Document_PagesChanged
                mDocument = value
                If mDocument IsNot Nothing Then AddHandler mDocument.PagesChanged, AddressOf Document_PagesChanged
                ShowPage(0)
            End Set
        End Property

        Private Sub Document_PagesChanged(sender As Object, e As EventArgs)
            ShowPage(0)
        End Sub

        Private Sub ShowPage(intPage As Integer)
            Dim intCount As Integer = If(mDocument Is Nothing, 0, mDocument.Pages.Count)
            ReportViewer.CurrentPage = Math.Max(0, Math.Min(intPage, intCount - 1))
            mlblPage.Text = If(intCount = 0, "", (ReportViewer.CurrentPage + 1) & " / " & intCount)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Color.DarkGray)
            If mDocument Is Nothing OrElse mDocument.Pages.Count = 0 Then Return
            Dim page As Page = mDocument.Pages(ReportViewer.CurrentPage)
            Dim intTop As Integer = Toolbar.ToolStrip.Height + 10
            Dim sngScale As Single = 96 * ReportViewer.Zoom
            If ReportViewer.Zoom <= 0 Then sngScale = Math.Min((Width - 20) / page.Width, (Height - intTop - 10) / page.Height)
            e.Graphics.FillRectangle(Brushes.White, 10, intTop, page.Width * sngScale, page.Height * sngScale)
            page.Draw(e.Graphics, 10, intTop, sngScale)
        End Sub
    End Class

End Namespace

Namespace GrapeCity.Viewer.Common.Model
    Public Enum ViewType
        SinglePage
    End Enum
End Namespace

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    ''' <summary>PDF permission bits, as the PDF format numbers them.</summary>
    <Flags>
    Public Enum PdfPermissions
        None = 0
        AllowPrint = 4
        AllowModifyContents = 8
        AllowCopy = 16
        AllowModifyAnnotations = 32
        AllowFillIn = 256
        AllowAccessibleReaders = 512
        AllowAssembly = 1024
    End Enum

    Public Class PdfSecurity
        Public Permissions As PdfPermissions
    End Class

    ''' <summary>The PDF export settings that the print form holds; H8202MT exports no PDF.</summary>
    Public Class PdfExport
        Inherits Component
        ''' <summary>
        ''' Only Security is kept. This stub has no Export method, whereas ActiveReports' PdfExport
        ''' writes a document to a PDF file or stream.
        ''' </summary>
        Public ReadOnly Security As New PdfSecurity
    End Class

End Namespace
