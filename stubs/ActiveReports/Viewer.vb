' Stands in for the DataDynamics ActiveReports library (report engine and viewer, not to be had here): the report viewer control.
Imports System.Drawing
Imports System.Windows.Forms
Imports Doc = DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports.Viewer

    Public Delegate Sub HyperLinkEventHandler(sender As Object, e As HyperLinkEventArgs)

    Public Class HyperLinkEventArgs
        Inherits EventArgs
        Public Property HyperLink As String
    End Class

    Public Class ReportViewer
        Private ReadOnly _owner As Viewer
        Private _zoom As Single = 1
        Private _page As Integer = 1

        Friend Sub New(owner As Viewer)
            _owner = owner
        End Sub

        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _zoom = value
                _owner.ShowPage(_page)
            End Set
        End Property

        ' 1-based; setting it scrolls that page into view.
        Public Property CurrentPage As Integer
            Get
                Return _page
            End Get
            Set(value As Integer)
                _page = value
                _owner.ShowPage(value)
            End Set
        End Property

        Public Sub Refresh()
            _owner.ShowPage(_page)
        End Sub
    End Class

    ' Draws the document's pages one under the other, at 96 pixels an inch times Zoom.
    Public Class Viewer
        Inherits UserControl
        Private Const Gap = 10
        Private _doc As Doc.Document
        Public Event HyperLink As HyperLinkEventHandler
        Public ReadOnly Property ReportViewer As ReportViewer

        Public Sub New()
            ReportViewer = New ReportViewer(Me)
            AutoScroll = True
            DoubleBuffered = True
            BackColor = Color.DarkGray
        End Sub

        Public Property Document As Doc.Document
            Get
                Return _doc
            End Get
            Set(value As Doc.Document)
                _doc = value
                ReportViewer.CurrentPage = 1
            End Set
        End Property

        Private ReadOnly Property PerInch As Single
            Get
                Return 96 * ReportViewer.Zoom
            End Get
        End Property

        Private Function PageTop(i As Integer) As Single
            Return Gap + i * (_doc.PaperHeight * PerInch + Gap) + AutoScrollPosition.Y
        End Function

        Private Function ItemRect(i As Integer, it As Doc.PageItem) As RectangleF
            Dim s = PerInch
            Return New RectangleF(Gap + AutoScrollPosition.X + it.Bounds.X * s, PageTop(i) + it.Bounds.Y * s, it.Bounds.Width * s, it.Bounds.Height * s)
        End Function

        Friend Sub ShowPage(page As Integer)
            If _doc IsNot Nothing Then
                AutoScrollMinSize = New Size(CInt(_doc.PaperWidth * PerInch) + 2 * Gap, CInt(_doc.Pages.Count * (_doc.PaperHeight * PerInch + Gap)) + Gap)
                AutoScrollPosition = New Point(0, CInt((page - 1) * (_doc.PaperHeight * PerInch + Gap)))
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _doc Is Nothing Then Return
            Dim g = e.Graphics
            For i = 0 To _doc.Pages.Count - 1
                g.FillRectangle(Brushes.White, Gap + AutoScrollPosition.X, PageTop(i), _doc.PaperWidth * PerInch, _doc.PaperHeight * PerInch)
                For Each it In _doc.Pages(i).Items
                    Dim r = ItemRect(i, it)
                    If Not r.IntersectsWith(e.ClipRectangle) Then Continue For
                    If Not it.BackColor.IsEmpty Then
                        Using b As New SolidBrush(it.BackColor)
                            g.FillRectangle(b, r)
                        End Using
                    End If
                    If it.Image IsNot Nothing Then
                        Dim k = Math.Min(r.Width / it.Image.Width, r.Height / it.Image.Height)
                        g.DrawImage(it.Image, r.X, r.Y, it.Image.Width * k, it.Image.Height * k)
                    End If
                    If String.IsNullOrEmpty(it.Text) Then Continue For
                    Dim link = Not String.IsNullOrEmpty(it.HyperLink)
                    Using f As New Font(it.Font.FontFamily, it.Font.Size * ReportViewer.Zoom, it.Font.Style Or If(link, FontStyle.Underline, FontStyle.Regular)),
                          b As New SolidBrush(If(link, Color.Blue, it.ForeColor)), sf As New StringFormat With {.Alignment = it.Alignment}
                        g.DrawString(it.Text, f, b, r, sf)
                    End Using
                Next
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If _doc Is Nothing Then Return
            For i = 0 To _doc.Pages.Count - 1
                For Each it In _doc.Pages(i).Items
                    If Not String.IsNullOrEmpty(it.HyperLink) AndAlso ItemRect(i, it).Contains(e.Location) Then
                        RaiseEvent HyperLink(Me, New HyperLinkEventArgs With {.HyperLink = it.HyperLink})
                        Return
                    End If
                Next
            Next
        End Sub
    End Class
End Namespace
