''' <summary>
''' Defines a narrow report that reads rows from a Jet database file through an OLE DB query and
''' prints each row's partnum as a barcode beside a QTY caption and the qty value. The constructor
''' runs InitializeComponent, which builds the controls and binds the data source, and both event
''' handlers are empty.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class NewActiveReport4
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The report's only section, 0.385 in tall, which holds the barcode: it starts at 0.042 in and
    ''' is 0.302 in high, so it ends at 0.344 in.
    ''' </summary>
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Encodes the partnum column, with checksum disabled.
    ''' </summary>
    Private WithEvents Barcode1 As DataDynamics.ActiveReports.Barcode
    ''' <summary>
    ''' Shows the qty column; its left edge at 1.593 in equals Label1's left 1.24 plus width 0.353,
    ''' so caption and value touch.
    ''' </summary>
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Fixed caption "QTY", which sits at the same 0.156 in top as TextBox1 so that both print on
    ''' one line.
    ''' </summary>
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport4))
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.Barcode1 = New DataDynamics.ActiveReports.Barcode
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Barcode1, Me.TextBox1, Me.Label1})
        Me.Detail1.Height = 0.3854166!
        Me.Detail1.Name = "Detail1"
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "partnum"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.3020833!
        Me.Barcode1.Left = 0.04166667!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.04166667!
        Me.Barcode1.Width = 1.125333!
        '
        'TextBox1
        '
        Me.TextBox1.CanShrink = True
        Me.TextBox1.DataField = "qty"
        Me.TextBox1.Height = 0.1876667!
        Me.TextBox1.Left = 1.593!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Verdana; font-size: 9pt; ddo-char-set: 1"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.156!
        Me.TextBox1.Width = 0.4280001!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.24!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 9pt; ddo-char-set: 1"
        Me.Label1.Text = "QTY"
        Me.Label1.Top = 0.156!
        Me.Label1.Width = 0.3534166!
        '
        'NewActiveReport4
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
            "t Security Info=False"
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 2.072917!
        Me.Sections.Add(Me.Detail1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight:" & _
                    " normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "Event Handlers"
    Private Sub NewActiveReport4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
    End Sub

#End Region
End Class
