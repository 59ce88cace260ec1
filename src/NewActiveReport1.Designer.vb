<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport1))
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
        Me.ReportInfo2 = New DataDynamics.ActiveReports.ReportInfo
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.SubReport2 = New DataDynamics.ActiveReports.SubReport
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter
        Me.SubReport3 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport4 = New DataDynamics.ActiveReports.SubReport
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label1, Me.ReportInfo1, Me.ReportInfo2, Me.Label3, Me.Picture1, Me.TextBox7})
        Me.PageHeader1.Height = 1.84375!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1980834!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 1.329!
        Me.TextBox3.Width = 0.5100001!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 1.688!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.Top = 1.327!
        Me.TextBox4.Width = 4.416!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2291667!
        Me.TextBox5.Left = 0.563!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 1.589!
        Me.TextBox5.Width = 2.0!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.2295!
        Me.TextBox6.Left = 2.844!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.TextBox6.Text = "TextBox6"
        Me.TextBox6.Top = 1.589!
        Me.TextBox6.Width = 1.406!
        '
        'Label1
        '
        Me.Label1.Height = 0.2291667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.135!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.Label1.Text = "VIN"
        Me.Label1.Top = 1.589!
        Me.Label1.Width = 0.3749167!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 4.999!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Verdana; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.4060003!
        Me.ReportInfo1.Width = 1.105!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:}"
        Me.ReportInfo2.Height = 0.1670001!
        Me.ReportInfo2.Left = 4.999!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Verdana; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.606!
        Me.ReportInfo2.Width = 1.104583!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.364!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "Miles"
        Me.Label3.Top = 1.589!
        Me.Label3.Width = 0.5!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.269!
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.03100002!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 0.0!
        Me.Picture1.Width = 2.167!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 0.563!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; text-align: center; ddo" & _
            "-char-set: 1"
        Me.TextBox7.Text = "TextBox4"
        Me.TextBox7.Top = 1.329!
        Me.TextBox7.Width = 1.052!
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.TextBox2, Me.Label2, Me.SubReport2, Me.Label4})
        Me.Detail1.Height = 0.5205833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.03200001!
        Me.SubReport1.Left = 0.0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 0.456!
        Me.SubReport1.Width = 6.457917!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "procaction"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.031!
        '
        'Label2
        '
        Me.Label2.Height = 0.2000833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.031!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.Label2.Text = "Edit"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.7187501!
        '
        'SubReport2
        '
        Me.SubReport2.CloseBorder = False
        Me.SubReport2.Height = 0.252!
        Me.SubReport2.Left = 1.75!
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport2"
        Me.SubReport2.Top = 0.0!
        Me.SubReport2.Width = 4.354!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.031!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Verdana; font-size: 8pt; font-weight: normal; ddo-char-set: 1"
        Me.Label4.Text = "Delete"
        Me.Label4.Top = 0.2!
        Me.Label4.Width = 0.719!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "servproc"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Black; color: #FFCC33; font-family: Verdana; font-size: 9pt; fo" & _
            "nt-weight: bold; ddo-char-set: 1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 6.104!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1})
        Me.GroupHeader1.DataField = "servproc"
        Me.GroupHeader1.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.1979167!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport3, Me.SubReport4})
        Me.ReportFooter1.Height = 0.3854167!
        Me.ReportFooter1.KeepTogether = True
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'SubReport3
        '
        Me.SubReport3.CloseBorder = False
        Me.SubReport3.Height = 0.05208334!
        Me.SubReport3.Left = 0.03125!
        Me.SubReport3.Name = "SubReport3"
        Me.SubReport3.Report = Nothing
        Me.SubReport3.ReportName = "SubReport3"
        Me.SubReport3.Top = 0.07291666!
        Me.SubReport3.Width = 6.07275!
        '
        'SubReport4
        '
        Me.SubReport4.CloseBorder = False
        Me.SubReport4.Height = 0.06216663!
        Me.SubReport4.Left = 0.03125!
        Me.SubReport4.Name = "SubReport4"
        Me.SubReport4.Report = Nothing
        Me.SubReport4.ReportName = "SubReport4"
        Me.SubReport4.Top = 0.2708333!
        Me.SubReport4.Width = 6.07275!
        '
        'NewActiveReport1
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persist" & _
            " Security Info=False"
        OleDBDataSource1.SQL = "SELECT  * from  servproctemp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by servproc"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.46875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Private WithEvents ReportInfo2 As DataDynamics.ActiveReports.ReportInfo
    Friend WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents SubReport2 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents SubReport3 As DataDynamics.ActiveReports.SubReport
    Private WithEvents SubReport4 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
End Class
