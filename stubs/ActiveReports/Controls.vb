' Stands in for the DataDynamics ActiveReports library (report engine and viewer, not to be had here): sections and report controls.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports Doc = DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property BackColor As Color
        Public ReadOnly Property Controls As New List(Of ARControl)
        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler
        Public Event AfterPrint As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String
        Public Property GroupKeepTogether As GroupKeepTogether
        Public Property ColumnGroupKeepTogether As Boolean
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnSpacing As Single
        Public Property NewPage As NewPage
    End Class

    Public Enum GroupKeepTogether
        None
        FirstDetail
        All
    End Enum

    Public Enum NewPage
        None
        After
    End Enum

    Public Enum SummaryType
        None
        SubTotal
    End Enum

    Public Enum SummaryRunning
        None
        Group
    End Enum

    Public Enum SizeModes
        Zoom
    End Enum

    Public MustInherit Class ARControl
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Style As String
        Public Overridable Property Text As String
        Public Property DataField As String
        Public Property HyperLink As String
        Public Property ForeColor As Color
        Public Property BackColor As Color

        Friend Overridable Sub Bind(value As Object)
            Text = Convert.ToString(value)
        End Sub

        Private Function Css(key As String) As String
            For Each part In If(Style, "").Split(";"c)
                Dim kv = part.Split(New Char() {":"c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().Equals(key, StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim()
            Next
            Return Nothing
        End Function

        ' The printed form of the control, at its place in its section (inches).
        Friend Overridable Function ToItem() As Doc.PageItem
            Dim c = Css("color"), b = Css("background-color"), size = Css("font-size"), align = Css("text-align")
            Return New Doc.PageItem With {
                .Text = Text, .HyperLink = HyperLink, .Bounds = New RectangleF(Left, Top, Width, Height),
                .ForeColor = If(Not ForeColor.IsEmpty, ForeColor, If(c Is Nothing, Color.Black, ColorTranslator.FromHtml(c))),
                .BackColor = If(Not BackColor.IsEmpty, BackColor, If(b Is Nothing, Color.Empty, ColorTranslator.FromHtml(b))),
                .Font = New Font(If(Css("font-family"), "Arial"), If(size Is Nothing, 10.0F, CSng(Val(size))),
                                 If(Css("font-weight") = "bold", FontStyle.Bold, FontStyle.Regular)),
                .Alignment = If(align = "right", StringAlignment.Far, If(align = "center", StringAlignment.Center, StringAlignment.Near))}
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl
        Private Shared ReadOnly Measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Private _value As Object
        Public Property OutputFormat As String
        Public Property DistinctField As String
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryGroup As String
        Public Property CanShrink As Boolean
        Public Property CanGrow As Boolean = True

        ' Setting Value sets Text: the value formatted by OutputFormat.
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
                Dim x = v
                If TypeOf x Is String AndAlso IsNumeric(x) Then x = CDbl(x) Else If TypeOf x Is String AndAlso IsDate(x) Then x = CDate(x)
                Text = If(String.IsNullOrEmpty(OutputFormat) OrElse Not TypeOf x Is IFormattable, Convert.ToString(v), DirectCast(x, IFormattable).ToString(OutputFormat, Nothing))
            End Set
        End Property

        Friend Overrides Sub Bind(value As Object)
            Me.Value = value
        End Sub

        Friend Overrides Function ToItem() As Doc.PageItem
            Dim it = MyBase.ToItem()
            Dim h = If(String.IsNullOrEmpty(Text), 0, Measure.MeasureString(Text, it.Font, CInt(Width * 96)).Height / 96)
            If (CanGrow AndAlso h > Height) OrElse (CanShrink AndAlso h < Height) Then it.Bounds = New RectangleF(Left, Top, Width, h)
            Return it
        End Function
    End Class

    Public Class Label
        Inherits ARControl
    End Class

    Public Class CheckBox
        Inherits ARControl
        Public Property Checked As Boolean

        Friend Overrides Function ToItem() As Doc.PageItem
            Dim it = MyBase.ToItem()
            it.Text = If(Checked, "[X] ", "[ ] ") & Text
            Return it
        End Function
    End Class

    ''' <summary>
    ''' Unlike the ActiveReports Barcode, which draws the bars of its symbology, this stub prints
    ''' only the control's Text in its Font, and CheckSumEnabled has no effect on the output.
    ''' </summary>
    Public Class Barcode
        Inherits ARControl
        Public Property CheckSumEnabled As Boolean
        Public Property Font As Font

        Friend Overrides Function ToItem() As Doc.PageItem
            Dim it = MyBase.ToItem()
            If Font IsNot Nothing Then it.Font = Font
            Return it
        End Function
    End Class

    Public Class ReportInfo
        Inherits ARControl
        Public Property FormatString As String

        Friend Overrides Function ToItem() As Doc.PageItem
            Dim it = MyBase.ToItem()
            it.Format = FormatString
            Return it
        End Function
    End Class

    Public Class Picture
        Inherits ARControl
        Private _data As IO.Stream
        Public Property Image As Image
        Public Property SizeMode As SizeModes

        Public Property ImageData As IO.Stream
            Get
                Return _data
            End Get
            Set(value As IO.Stream)
                _data = value
                If value IsNot Nothing Then Image = System.Drawing.Image.FromStream(value)
            End Set
        End Property

        Friend Overrides Function ToItem() As Doc.PageItem
            Dim it = MyBase.ToItem()
            it.Image = Image
            it.Text = Nothing ' a picture prints its image, not the field it is bound to
            Return it
        End Function
    End Class

    ''' <summary>
    ''' Unlike the library's Shape, which draws its outline, this stub prints only the inherited
    ''' Text through the base ToItem, and LineColor and RoundingRadius are never drawn.
    ''' </summary>
    Public Class Shape
        Inherits ARControl
        Public Property LineColor As Color
        Public Property RoundingRadius As Single
    End Class

    ' Cross-section lines and boxes span group sections; they print nothing here.
    Public Class CrossSectionLine
        Inherits ARControl
        Public Property Bottom As Single
        Public Property LineColor As Color
        Public Property LineWeight As Single

        Friend Overrides Function ToItem() As Doc.PageItem
            Return Nothing
        End Function
    End Class

    Public Class CrossSectionBox
        Inherits CrossSectionLine
        Public Property Right As Single
        Public Property Radius As Single
    End Class

    ''' <summary>
    ''' Unlike ActiveReports, which runs the nested report and prints its content in this control's
    ''' place, this stub never runs Report here, and the base ToItem prints only the control's own
    ''' Text.
    ''' </summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As ActiveReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class
End Namespace
