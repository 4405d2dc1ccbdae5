' Stand-in for the outside report engine's viewer control, written from its callers.
Imports System.Windows.Forms

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum DisplayUnits
        Metric
    End Enum

    Public Enum ViewType
        Normal
    End Enum

    ''' <summary>Viewer settings; CurrentPage is the index of the page shown.</summary>
    Public Class ReportViewer
        Private ReadOnly _owner As Viewer
        Private _currentPage As Integer

        Friend Sub New(owner As Viewer)
            _owner = owner
        End Sub

        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(value As Integer)
                _currentPage = Math.Max(0, Math.Min(value, _owner.PageCount - 1))
                _owner.ShowPage()
            End Set
        End Property

        ''' <summary>
        ''' DisplayUnits, MultiplePageCols, MultiplePageRows and ViewType are only stored. This stub
        ''' always draws the current page alone, fitted to the control, whereas the engine's viewer
        ''' uses these settings to lay out its pages.
        ''' </summary>
        Public Property DisplayUnits As DisplayUnits
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    ''' <summary>Shows one page of the document at a time, fitted to the control, with buttons to page through.</summary>
    Public Class Viewer
        Inherits UserControl

        Private _document As Global.DataDynamics.ActiveReports.Document.Document
        Private ReadOnly _prev As New ToolStripButton("◀ 前へ")
        Private ReadOnly _next As New ToolStripButton("次へ ▶")
        Private ReadOnly _pageLabel As New ToolStripLabel()

        Public ReadOnly Property ReportViewer As ReportViewer
        Public ReadOnly Property Toolbar As New ToolStrip
        ''' <summary>
        ''' The stub never fills TableOfContents or adds it to the control, so no outline pane
        ''' appears beside the page, unlike in the engine's viewer.
        ''' </summary>
        Public ReadOnly Property TableOfContents As New Panel
        Public Property TabTitleLength As Integer

        Public Sub New()
            ReportViewer = New ReportViewer(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            Toolbar.Items.AddRange(New ToolStripItem() {_prev, _pageLabel, _next})
            Controls.Add(Toolbar)
            AddHandler _prev.Click, Sub() ReportViewer.CurrentPage -= 1
            AddHandler _next.Click, Sub() ReportViewer.CurrentPage += 1
            ShowPage()
        End Sub

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
            Set(value As Global.DataDynamics.ActiveReports.Document.Document)
                _document = value
                ReportViewer.CurrentPage = 0
            End Set
        End Property

        Friend ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.Pages.Count)
            End Get
        End Property

        Friend Sub ShowPage()
            _pageLabel.Text = String.Format("{0} / {1}", If(PageCount = 0, 0, ReportViewer.CurrentPage + 1), PageCount)
            _prev.Enabled = ReportViewer.CurrentPage > 0
            _next.Enabled = ReportViewer.CurrentPage < PageCount - 1
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If PageCount = 0 Then Return
            Dim page = _document.Pages(ReportViewer.CurrentPage)
            If page.Width <= 0 OrElse page.Height <= 0 Then Return
            Dim area As New Rectangle(10, Toolbar.Height + 10, ClientSize.Width - 20, ClientSize.Height - Toolbar.Height - 20)
            Dim zoom = Math.Min(area.Width / (page.Width * e.Graphics.DpiX), area.Height / (page.Height * e.Graphics.DpiY))
            If zoom <= 0 Then Return
            Dim scale = CSng(e.Graphics.DpiX * zoom)
            e.Graphics.TranslateTransform(area.Left + (area.Width - page.Width * scale) / 2, area.Top)
            e.Graphics.FillRectangle(Brushes.White, 0, 0, page.Width * scale, page.Height * scale)
            e.Graphics.DrawRectangle(Pens.Gray, 0, 0, page.Width * scale, page.Height * scale)
            page.Draw(e.Graphics, scale)
        End Sub
    End Class

End Namespace
