<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewActiveReport6
    Inherits DataDynamics.ActiveReports.ActiveReport

	Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
	Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter
	Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
	Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
	Friend WithEvents txtmileage1 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtservdesc1 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtservproc1 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtmdate1 As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtmrnotes1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label1 As DataDynamics.ActiveReports.Label
	Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
	Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents ReportInfo1 As DataDynamics.ActiveReports.ReportInfo
    Friend WithEvents txtvend1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtvin1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
	Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport6))
		Dim OleDBDataSource1 As New DataDynamics.ActiveReports.DataSources.OleDBDataSource
		Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
		Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
		Me.ReportInfo1 = New DataDynamics.ActiveReports.ReportInfo
		Me.txtvin1 = New DataDynamics.ActiveReports.TextBox
		Me.Picture1 = New DataDynamics.ActiveReports.Picture
		Me.Detail1 = New DataDynamics.ActiveReports.Detail
		Me.txtservdesc1 = New DataDynamics.ActiveReports.TextBox
		Me.txtservproc1 = New DataDynamics.ActiveReports.TextBox
		Me.txtmrnotes1 = New DataDynamics.ActiveReports.TextBox
		Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
		Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
		Me.txtmileage1 = New DataDynamics.ActiveReports.TextBox
		Me.Label1 = New DataDynamics.ActiveReports.Label
		Me.txtmdate1 = New DataDynamics.ActiveReports.TextBox
		Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
		Me.txtvend1 = New DataDynamics.ActiveReports.TextBox
		Me.Label2 = New DataDynamics.ActiveReports.Label
		Me.Label3 = New DataDynamics.ActiveReports.Label
		Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtvin1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtservdesc1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtservproc1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtmrnotes1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtmileage1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtmdate1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtvend1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader1
		'
		Me.PageHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.ReportInfo1, Me.txtvin1, Me.Picture1})
		Me.PageHeader1.Height = 1.301833!
		Me.PageHeader1.Name = "PageHeader1"
		'
		'TextBox1
		'
		Me.TextBox1.Height = 0.3120834!
		Me.TextBox1.Left = 2.208!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "font-family: Verdana; font-size: 12pt; font-weight: bold; text-align: center; dd" & _
		"o-char-set: 1"
		Me.TextBox1.Text = "Services List"
		Me.TextBox1.Top = 0.052!
		Me.TextBox1.Width = 1.635917!
		'
		'ReportInfo1
		'
		Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
		Me.ReportInfo1.Height = 0.2!
		Me.ReportInfo1.Left = 4.948!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
		Me.ReportInfo1.Top = 0!
		Me.ReportInfo1.Width = 1.521!
		'
		'txtvin1
		'
		Me.txtvin1.DataField = "vin"
		Me.txtvin1.Height = 0.2!
		Me.txtvin1.Left = 2.208!
		Me.txtvin1.Name = "txtvin1"
		Me.txtvin1.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; text-align: center; ddo" & _
		"-char-set: 1"
		Me.txtvin1.Text = "txtvin1"
		Me.txtvin1.Top = 0.364!
		Me.txtvin1.Width = 1.636!
		'
		'Picture1
		'
		Me.Picture1.Height = 1.269!
		Me.Picture1.HyperLink = Nothing
		Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
		Me.Picture1.Left = 0!
		Me.Picture1.Name = "Picture1"
		Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
		Me.Picture1.Top = 0!
		Me.Picture1.Width = 2.167!
		'
		'Detail1
		'
		Me.Detail1.CanShrink = True
		Me.Detail1.ColumnSpacing = 0!
		Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtservdesc1, Me.txtservproc1, Me.txtmrnotes1})
		Me.Detail1.Height = 0.2644168!
		Me.Detail1.Name = "Detail1"
		'
		'txtservdesc1
		'
		Me.txtservdesc1.DataField = "servdesc"
		Me.txtservdesc1.Height = 0.2!
		Me.txtservdesc1.Left = 1.157!
		Me.txtservdesc1.Name = "txtservdesc1"
		Me.txtservdesc1.Style = "background-color: Black; color: #FFCC33; font-family: Verdana; font-size: 8pt; fo" & _
		"nt-weight: bold; ddo-char-set: 1"
		Me.txtservdesc1.Text = "txtservdesc1"
		Me.txtservdesc1.Top = 0!
		Me.txtservdesc1.Width = 4.791!
		'
		'txtservproc1
		'
		Me.txtservproc1.DataField = "servproc"
		Me.txtservproc1.Height = 0.2!
		Me.txtservproc1.Left = 0.063!
		Me.txtservproc1.Name = "txtservproc1"
		Me.txtservproc1.Style = "background-color: #FFCC33; color: Black; font-family: Verdana; font-size: 8pt; fo" & _
		"nt-weight: bold; ddo-char-set: 1"
		Me.txtservproc1.Text = "txtservproc1"
		Me.txtservproc1.Top = 0!
		Me.txtservproc1.Width = 1!
		'
		'txtmrnotes1
		'
		Me.txtmrnotes1.DataField = "mrnotes"
		Me.txtmrnotes1.Height = 0.05400001!
		Me.txtmrnotes1.Left = 0.177!
		Me.txtmrnotes1.Name = "txtmrnotes1"
		Me.txtmrnotes1.Style = "font-family: Verdana; ddo-char-set: 1"
		Me.txtmrnotes1.Text = "txtmrnotes1"
		Me.txtmrnotes1.Top = 0.21!
		Me.txtmrnotes1.Width = 5.677!
		'
		'PageFooter1
		'
		Me.PageFooter1.Height = 0!
		Me.PageFooter1.Name = "PageFooter1"
		'
		'GroupHeader1
		'
		Me.GroupHeader1.CanShrink = True
		Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtmileage1, Me.Label1, Me.txtmdate1, Me.CrossSectionBox1, Me.txtvend1, Me.Label2, Me.Label3})
		Me.GroupHeader1.DataField = "mileage"
		Me.GroupHeader1.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.All
		Me.GroupHeader1.Height = 0.3333333!
		Me.GroupHeader1.KeepTogether = True
		Me.GroupHeader1.Name = "GroupHeader1"
		'
		'txtmileage1
		'
		Me.txtmileage1.DataField = "mileage"
		Me.txtmileage1.DistinctField = "mileage"
		Me.txtmileage1.Height = 0.2!
		Me.txtmileage1.Left = 0!
		Me.txtmileage1.Name = "txtmileage1"
		Me.txtmileage1.OutputFormat = resources.GetString("txtmileage1.OutputFormat")
		Me.txtmileage1.Style = "font-family: Verdana; font-size: 8pt; text-align: right; ddo-char-set: 1"
		Me.txtmileage1.Text = "txtmileage1"
		Me.txtmileage1.Top = 0.08!
		Me.txtmileage1.Width = 1!
		'
		'Label1
		'
		Me.Label1.Height = 0.2!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 1!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
		Me.Label1.Text = "Miles"
		Me.Label1.Top = 0.08!
		Me.Label1.Width = 0.406!
		'
		'txtmdate1
		'
		Me.txtmdate1.CanGrow = False
		Me.txtmdate1.DataField = "mdate"
		Me.txtmdate1.Height = 0.2!
		Me.txtmdate1.Left = 2.885!
		Me.txtmdate1.Name = "txtmdate1"
		Me.txtmdate1.OutputFormat = resources.GetString("txtmdate1.OutputFormat")
		Me.txtmdate1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
		Me.txtmdate1.Text = "txtmdate1"
		Me.txtmdate1.Top = 0.08000001!
		Me.txtmdate1.Width = 0.7709998!
		'
		'CrossSectionBox1
		'
		Me.CrossSectionBox1.Bottom = 0.237!
		Me.CrossSectionBox1.Left = 0!
		Me.CrossSectionBox1.LineColor = System.Drawing.Color.Blue
		Me.CrossSectionBox1.LineWeight = 3.0!
		Me.CrossSectionBox1.Name = "CrossSectionBox1"
		Me.CrossSectionBox1.Radius = 5
		Me.CrossSectionBox1.Right = 5.947917!
		Me.CrossSectionBox1.Top = 0!
		'
		'txtvend1
		'
		Me.txtvend1.DataField = "vend"
		Me.txtvend1.Height = 0.2!
		Me.txtvend1.Left = 4.573!
		Me.txtvend1.Name = "txtvend1"
		Me.txtvend1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
		Me.txtvend1.Text = "txtvend1"
		Me.txtvend1.Top = 0.08000001!
		Me.txtvend1.Width = 1!
		'
		'Label2
		'
		Me.Label2.Height = 0.2!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 3.979!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
		Me.Label2.Text = "Vendor"
		Me.Label2.Top = 0.08000001!
		Me.Label2.Width = 0.5419998!
		'
		'Label3
		'
		Me.Label3.Height = 0.2!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 1.885!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
		Me.Label3.Text = "Date Entered"
		Me.Label3.Top = 0.08000001!
		Me.Label3.Width = 0.9060001!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Height = 0.3229167!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'NewActiveReport6
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
		"t Security Info=False"
		OleDBDataSource1.SQL = "select   maintrec.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from  maintr" & _
		"ec" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where vin = '<%vin%>'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by mileage desc"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.Margins.Top = 0.5!
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 6.479167!
		Me.Sections.Add(Me.PageHeader1)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Detail1)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter1)
		Me.ShowParameterUI = False
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
					"nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtvin1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtservdesc1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtservproc1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtmrnotes1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtmileage1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtmdate1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtvend1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
