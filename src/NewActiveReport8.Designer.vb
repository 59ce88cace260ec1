<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewActiveReport8
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport8))
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox3, Me.TextBox4, Me.Label1, Me.Label2, Me.Label3, Me.Label5, Me.TextBox6, Me.Label6, Me.Picture1})
        Me.PageHeader1.Height = 1.801833!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "vin"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 1.083!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 1.53!
        Me.TextBox3.Width = 1.927!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "mileage"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 3.645!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.Top = 1.53!
        Me.TextBox4.Width = 1.313!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.062!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Text = "Miles"
        Me.Label1.Top = 1.53!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.7290004!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.Label2.Text = "VIN"
        Me.Label2.Top = 1.53!
        Me.Label2.Width = 0.302!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7910002!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "SERVICE RECORD FOR"
        Me.Label3.Top = 1.31!
        Me.Label3.Width = 2.281!
        '
        'Label5
        '
        Me.Label5.Height = 0.3020833!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.09375024!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label5.Text = "EDIT"
        Me.Label5.Top = 1.424583!
        Me.Label5.Width = 0.5520833!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "vend"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 3.958!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox6.Text = "TextBox6"
        Me.TextBox6.Top = 1.33!
        Me.TextBox6.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.385!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "Vendor"
        Me.Label6.Top = 1.33!
        Me.Label6.Width = 0.5209999!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.269!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.08299994!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 0!
        Me.Picture1.Width = 2.167!
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.TextBox2, Me.TextBox5})
        Me.Detail1.Height = 0.28125!
        Me.Detail1.Name = "Detail1"
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.0415!
        Me.SubReport1.Left = 0.083!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 0.2!
        Me.SubReport1.Width = 5.989583!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "servproc"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.08299994!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: #FFCC33; color: Black; font-family: Verdana; font-size: 8pt; fo" & _
            "nt-weight: bold; ddo-char-set: 1"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.25!
        '
        'TextBox5
        '
        Me.TextBox5.CanShrink = True
        Me.TextBox5.DataField = "mrnotes"
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 2.01!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 0.001999997!
        Me.TextBox5.Width = 4.052!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "servdesc"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.083!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Black; color: #FFCC33; font-family: Verdana; font-size: 8pt; fo" & _
            "nt-weight: bold; ddo-char-set: 1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 5.979!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1})
        Me.GroupHeader1.DataField = "servdesc"
        Me.GroupHeader1.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.25!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'NewActiveReport8
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
            "t Security Info=False"
        OleDBDataSource1.SQL = "select maintrec.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from maintrec" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where   maintrec.mileage = <%mls%> and maintrec.vin = '<%vinny%>'  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by " & _
            "servdesc"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" & _
                    "talic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
End Class
