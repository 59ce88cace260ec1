Option Strict Off
Option Explicit On
''' <summary>
''' Prints one detail line per row of an OLE DB query whose SQL is read from the class resources,
''' showing the part number, description and quantity fields. When the report starts, the query's
''' two positional parameters are filled from controls on Form3 and Form2.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class NewActiveReport9
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "settings of data source"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ds As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport9))
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label1})
        Me.Detail1.Height = 0.2604167!
        Me.Detail1.Name = "Detail1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "partnum"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.323!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "idesc"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 1.469!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 3.75!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "qty"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 5.792!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.344!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.Label1.Text = "QTY"
        Me.Label1.Top = 0.002!
        Me.Label1.Width = 0.3856668!
        '
        'NewActiveReport9
        '
        Me.MasterReport = False
        ds.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persi" & _
            "st Security Info=False"
        ds.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = ds
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.Detail1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" & _
                    "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" & _
                    "talic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region
#Region "code of data source"

    ''' <summary>
    ''' This is the only section added to the report, so each query row prints exactly one line.
    ''' </summary>
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail

    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Label1 is a fixed "QTY" caption. It spans 5.344 to about 5.73 inches, which ends just before
    ''' the qty box at 5.792.
    ''' </summary>
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label

#End Region

    ''' <summary>
    ''' Parameter prompting is off, so the query's values come from the other forms here.
    ''' </summary>
    Private Sub NewActiveReport9_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Empty or non-numeric text throws InvalidCastException on this implicit Integer
        ' conversion.
        Dim miles As Integer = Form3.TextBox1.Text()

        ' Set by position, so the order must match the parameters in the stored SQL.
        Parameters(0).Value = CStr(miles)
        ' The label text is passed through unchanged, with no conversion or check.
        Parameters(1).Value = Form2.Label3.Text

    End Sub

End Class
