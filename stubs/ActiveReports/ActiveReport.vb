' Stands in for the DataDynamics ActiveReports library (report engine and viewer, not to be had here): the report and its run.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Text.RegularExpressions
Imports DataDynamics.ActiveReports.DataSources
Imports Doc = DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event PageStart As EventHandler

        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property CalculatedFields As New List(Of Field)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Parameters As New Parameters
        Public Property MasterReport As Boolean
        Public Property Script As String
        Public Property ScriptLanguage As String
        Public Property PrintWidth As Single
        Public Property MaxPages As Integer
        Public Property ShowParameterUI As Boolean

        Private _doc As Doc.Document
        Private _ds As Object
        Private _rows As DataTable
        Private _row As Integer
        Private _nested, _stop, _break, _empty As Boolean
        Private _y, _bodyTop As Single
        Private _out As List(Of Doc.PageItem)

        Public ReadOnly Property Document As Doc.Document
            Get
                Return _doc
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value
                Dim o = TryCast(value, OleDBDataSource)
                If o IsNot Nothing Then o.Owner = Me : SyncParameters()
            End Set
        End Property

        ' The parameters are the SQL's <%name%> placeholders, in order of first appearance.
        Friend Sub SyncParameters()
            Dim o = TryCast(_ds, OleDBDataSource)
            If o Is Nothing Then Return
            For Each m As Match In Regex.Matches(If(o.SQL, ""), "<%(\w+)[^%]*%>")
                If Parameters(m.Groups(1).Value) Is Nothing Then Parameters.Add(New Parameter With {.Key = m.Groups(1).Value})
            Next
        End Sub

        Public Sub Run()
            _doc = New Doc.Document With {.PaperWidth = PageSettings.PaperWidth, .PaperHeight = PageSettings.PaperHeight}
            _nested = False
            Execute()
            Dim n = _doc.Pages.Count
            For i = 0 To n - 1
                Dim p = i
                For Each it In _doc.Pages(p).Items.Where(Function(x) x.Format IsNot Nothing)
                    it.Text = Regex.Replace(it.Format, "\{(\w+)(?::([^}]*))?\}",
                        Function(m)
                            Select Case m.Groups(1).Value
                                Case "PageNumber" : Return (p + 1).ToString()
                                Case "PageCount" : Return n.ToString()
                                Case "RunDateTime" : Return If(m.Groups(2).Value = "", Date.Now.ToString(), Date.Now.ToString(m.Groups(2).Value))
                            End Select
                            Return m.Value
                        End Function)
                Next
            Next
        End Sub

        ' Runs as a subreport: the printed items stack from y = 0; returns them and sets height.
        Friend Function RunNested(ByRef height As Single) As List(Of Doc.PageItem)
            _nested = True
            _out = New List(Of Doc.PageItem)
            Execute()
            height = _y
            Return _out
        End Function

        Private Sub Execute()
            _stop = False : _break = False : _y = 0 : _bodyTop = 0
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            _rows = Query()
            ' A report run on its own prints its sections once, fields empty, when no row is found.
            _empty = _rows.Rows.Count = 0 AndAlso Not _nested
            If _empty Then _rows.Rows.Add()
            Dim heads = Sections.OfType(Of GroupHeader).ToList()
            Dim foots = Sections.OfType(Of GroupFooter).Reverse().ToList()
            Dim starts(heads.Count) As Integer
            Dim n = _rows.Rows.Count
            Bind(If(n > 0, 0, -1))
            If _nested Then RaiseEvent PageStart(Me, EventArgs.Empty) Else NewPage(False)
            Print(Sections.OfType(Of ReportHeader).FirstOrDefault())
            If Not _nested Then PrintPageSection(Sections.OfType(Of PageHeader).FirstOrDefault(), _y) : _bodyTop = _y
            For i = 0 To n - 1
                Dim k = 0
                If i > 0 Then
                    k = heads.Count
                    For j = 0 To heads.Count - 1
                        If Not Equals(Lookup(heads(j).DataField, i - 1), Lookup(heads(j).DataField, i)) Then k = j : Exit For
                    Next
                    For j = heads.Count - 1 To k Step -1
                        PrintFooter(foots, j, starts(j), i - 1)
                    Next
                    Bind(i)
                End If
                For j = k To heads.Count - 1
                    starts(j) = i
                    Print(heads(j))
                Next
                Print(Sections.OfType(Of Detail).FirstOrDefault())
                If _stop Then Exit For
            Next
            If n > 0 Then
                For j = heads.Count - 1 To 0 Step -1
                    PrintFooter(foots, j, starts(j), n - 1)
                Next
            End If
            Print(Sections.OfType(Of ReportFooter).FirstOrDefault())
            If Not _nested AndAlso Not _stop Then PrintFooterOfPage()
        End Sub

        Private Function Query() As DataTable
            Dim t As New DataTable
            Dim o = TryCast(_ds, OleDBDataSource)
            If o Is Nothing Then
                t.Rows.Add()
                Return t
            End If
            ' Jet reads "<%0%>between" as "2004 between"; SQLite needs the space.
            Dim sql = Regex.Replace(o.SQL, "<%(\w+)([^%]*)%>(?=(\w?))",
                Function(m)
                    Dim v = Parameters(m.Groups(1).Value).Value
                    Dim parts = m.Groups(2).Value.Split("|"c)
                    Return If(v, If(parts.Length > 2, parts(2), "")) & If(m.Groups(3).Value = "", "", " ")
                End Function)
            Dim top = Regex.Match(sql, "^(\s*select\s+(?:distinct\s+)?)top\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then sql = top.Groups(1).Value & sql.Substring(top.Length).Trim().TrimEnd(";"c) & " LIMIT " & top.Groups(2).Value
            Dim src = Regex.Match(o.ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim dir = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory).ToString()
            src = src.Replace("|DataDirectory|", dir & "/").Replace("\"c, "/"c)
            ' ActiveReports' OleDBDataSource sends its SQL through OLE DB. This stub instead opens
            ' the connection string's Data Source as a SQLite file through Mono.Data.Sqlite, after
            ' rewriting Jet's leading TOP n as a trailing LIMIT n: "SELECT TOP 5 a FROM t;"
            ' becomes "SELECT a FROM t LIMIT 5".
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & src)
                cn.Open()
                Using cmd = cn.CreateCommand()
                    cmd.CommandText = sql
                    Using r = cmd.ExecuteReader()
                        For i = 0 To r.FieldCount - 1
                            Dim name = r.GetName(i)
                            t.Columns.Add(If(t.Columns.Contains(name), name & "_" & i, name), GetType(Object))
                        Next
                        While r.Read()
                            Dim v(r.FieldCount - 1) As Object
                            r.GetValues(v)
                            t.Rows.Add(v)
                        End While
                    End Using
                End Using
            End Using
            Return t
        End Function

        ' A DataField "t.c" matches a column named "t.c", else "c"; then the calculated fields.
        Private Function Lookup(field As String, row As Integer) As Object
            If row < 0 OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Dim name = field
            If Not _rows.Columns.Contains(name) Then name = name.Substring(name.LastIndexOf("."c) + 1)
            If _rows.Columns.Contains(name) Then
                Dim v = _rows.Rows(row)(name)
                Return If(IsDBNull(v), Nothing, v)
            End If
            Dim f = CalculatedFields.FirstOrDefault(Function(x) String.Equals(x.Name, field, StringComparison.OrdinalIgnoreCase))
            Return f?.DefaultValue
        End Function

        Private Sub Bind(row As Integer)
            _row = row
            For Each c In Sections.SelectMany(Function(s) s.Controls)
                If Not String.IsNullOrEmpty(c.DataField) Then c.Bind(Lookup(c.DataField, row))
            Next
        End Sub

        Private Sub PrintFooter(foots As List(Of GroupFooter), j As Integer, first As Integer, last As Integer)
            If j >= foots.Count Then Return
            For Each t In foots(j).Controls.OfType(Of TextBox)().Where(Function(x) x.SummaryType = SummaryType.SubTotal)
                Dim sum = 0.0
                For r = first To last
                    Dim v = Lookup(t.DataField, r)
                    If v IsNot Nothing AndAlso IsNumeric(v) Then sum += CDbl(v)
                Next
                t.Value = sum
            Next
            Print(foots(j))
        End Sub

        ' Format, then (if visible) BeforePrint, the items at their places, AfterPrint.
        Private Function Render(s As Section, ByRef h As Single) As List(Of Doc.PageItem)
            s.OnFormat()
            If Not s.Visible Then Return Nothing
            s.OnBeforePrint()
            Dim items As New List(Of Doc.PageItem)
            h = If(s.CanShrink, 0, s.Height)
            ' A subreport's growth pushes the controls below it down.
            Dim grows As New List(Of KeyValuePair(Of Single, Single))
            For Each c In s.Controls.Where(Function(x) x.Visible).OrderBy(Function(x) x.Top)
                Dim dy = grows.Where(Function(g) g.Key <= c.Top + 0.001!).Sum(Function(g) g.Value)
                Dim bottom = c.Top + c.Height
                Dim sr = TryCast(c, SubReport)
                If sr IsNot Nothing Then
                    bottom = c.Top
                    Dim r = sr.Report
                    ' Under that empty record, a subreport that would take values from it prints nothing.
                    If _empty AndAlso r IsNot Nothing AndAlso r.Parameters.Any(Function(x) x.Value Is Nothing) Then r = Nothing
                    If r IsNot Nothing Then
                        For Each p In r.Parameters.Where(Function(x) x.Value Is Nothing)
                            If _row >= 0 AndAlso _rows.Columns.Contains(p.Key) Then p.Value = Convert.ToString(Lookup(p.Key, _row))
                        Next
                        Dim sh As Single
                        For Each it In r.RunNested(sh)
                            it.Bounds = New RectangleF(it.Bounds.X + c.Left, it.Bounds.Y + c.Top + dy, it.Bounds.Width, it.Bounds.Height)
                            items.Add(it)
                        Next
                        bottom = c.Top + dy + sh
                        grows.Add(New KeyValuePair(Of Single, Single)(c.Top + c.Height, Math.Max(0, sh - c.Height)))
                    End If
                Else
                    Dim it = c.ToItem()
                    If it Is Nothing Then Continue For
                    it.Bounds = New RectangleF(it.Bounds.X, it.Bounds.Y + dy, it.Bounds.Width, it.Bounds.Height)
                    items.Add(it)
                    bottom = it.Bounds.Bottom
                End If
                h = Math.Max(h, bottom)
            Next
            s.OnAfterPrint()
            Return items
        End Function

        Private Sub Print(s As Section)
            If s Is Nothing OrElse _stop Then Return
            Dim h As Single
            Dim items = Render(s, h)
            If items Is Nothing Then Return
            If _nested Then
                For Each it In items
                    it.Bounds = New RectangleF(it.Bounds.X, it.Bounds.Y + _y, it.Bounds.Width, it.Bounds.Height)
                Next
                _out.AddRange(items)
                _y += h
                Return
            End If
            ' The break after a detail falls before the next record: footers close the record's page.
            If (_break AndAlso (TypeOf s Is Detail OrElse TypeOf s Is GroupHeader)) OrElse (_y + h > BodyBottom() AndAlso _y > _bodyTop) Then NewPage(True)
            Dim base = _y, shift = 0!
            For Each it In items.OrderBy(Function(x) x.Bounds.Y)
                If _stop Then Return
                If base + it.Bounds.Bottom - shift > BodyBottom() AndAlso it.Bounds.Y > shift Then
                    NewPage(True)
                    base = _y : shift = it.Bounds.Y
                End If
                Place(it, base - shift)
            Next
            _y = base + h - shift
            If TypeOf s Is Detail AndAlso DirectCast(s, Detail).NewPage = ActiveReports.NewPage.After Then _break = True
        End Sub

        Private Sub Place(it As Doc.PageItem, top As Single)
            it.Bounds = New RectangleF(it.Bounds.X + PageSettings.Margins.Left, it.Bounds.Y + top, it.Bounds.Width, it.Bounds.Height)
            _doc.Pages(_doc.Pages.Count - 1).Items.Add(it)
        End Sub

        Private Function BodyBottom() As Single
            Dim f = Sections.OfType(Of PageFooter).FirstOrDefault()
            Return PageSettings.PaperHeight - PageSettings.Margins.Bottom - If(f Is Nothing, 0, f.Height)
        End Function

        Private Sub PrintPageSection(s As Section, ByRef top As Single)
            If s Is Nothing Then Return
            Dim h As Single
            Dim items = Render(s, h)
            If items Is Nothing Then Return
            For Each it In items
                Place(it, top)
            Next
            top += h
        End Sub

        Private Sub PrintFooterOfPage()
            PrintPageSection(Sections.OfType(Of PageFooter).FirstOrDefault(), BodyBottom())
        End Sub

        Private Sub NewPage(header As Boolean)
            If _doc.Pages.Count > 0 Then PrintFooterOfPage()
            If MaxPages > 0 AndAlso _doc.Pages.Count >= MaxPages Then _stop = True : Return
            _doc.Pages.Add(New Doc.Page)
            _y = PageSettings.Margins.Top
            _break = False
            RaiseEvent PageStart(Me, EventArgs.Empty)
            If header Then PrintPageSection(Sections.OfType(Of PageHeader).FirstOrDefault(), _y) : _bodyTop = _y
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Parameter
        Public Property Key As String
        Public Property Value As String
    End Class

    Public Class Parameters
        Implements IEnumerable(Of Parameter)
        Private ReadOnly _list As New List(Of Parameter)

        Default Public ReadOnly Property Item(index As Integer) As Parameter
            Get
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(key As String) As Parameter
            Get
                Return _list.Find(Function(p) String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Friend Sub Add(p As Parameter)
            _list.Add(p)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Parameter) Implements IEnumerable(Of Parameter).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public Class Field
        Public Property Name As String
        Public Property DefaultValue As Object
        Public Property FieldType As FieldTypeEnum
        Public Property Formula As String
        Public Property Tag As Object
    End Class

    Public Enum FieldTypeEnum
        None
        External
    End Enum

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property Gutter As Single
        Public Property Orientation As Doc.PageOrientation
        Public Property PaperHeight As Single = 11
        Public Property PaperWidth As Single = 8.5
        Public Property MirrorMargins As Boolean
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class
End Namespace

Namespace DDCssLib
    Public Class StyleSheetRule
        ''' <summary>
        ''' This stub ignores the style, name and basedOn arguments, so its stylesheet rules carry
        ''' no formatting, whereas ActiveReports' rules define named styles for controls.
        ''' </summary>
        Public Sub New(style As String, name As String, Optional basedOn As String = Nothing)
        End Sub
    End Class
End Namespace
