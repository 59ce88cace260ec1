'''<summary>
'''Summary description for NewActiveReport14.
'''</summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewActiveReport14
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NewActiveReport14))
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource()
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader()
        Me.Detail1 = New DataDynamics.ActiveReports.Detail()
        Me.txtBikec1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtdesc1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtyear11 = New DataDynamics.ActiveReports.TextBox()
        Me.txtyear21 = New DataDynamics.ActiveReports.TextBox()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox()
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter()
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader()
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox()
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter()
        CType(Me.txtBikec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtyear11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtyear21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtBikec1, Me.txtdesc1, Me.txtyear11, Me.txtyear21, Me.Label1, Me.TextBox1, Me.TextBox3, Me.TextBox5})
        Me.Detail1.Height = 0.24!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtBikec1
        '
        Me.txtBikec1.DataField = "Bikec"
        Me.txtBikec1.Height = 0.2!
        Me.txtBikec1.Left = 0.0!
        Me.txtBikec1.Name = "txtBikec1"
        Me.txtBikec1.Style = "font-family: Verdana; ddo-char-set: 1"
        Me.txtBikec1.Text = "txtBikec1"
        Me.txtBikec1.Top = 0.0!
        Me.txtBikec1.Width = 0.9160001!
        '
        'txtdesc1
        '
        Me.txtdesc1.DataField = "desc"
        Me.txtdesc1.Height = 0.2!
        Me.txtdesc1.Left = 0.969!
        Me.txtdesc1.Name = "txtdesc1"
        Me.txtdesc1.Style = "font-family: Verdana; ddo-char-set: 1"
        Me.txtdesc1.Text = "txtdesc1"
        Me.txtdesc1.Top = 0.0!
        Me.txtdesc1.Width = 3.282!
        '
        'txtyear11
        '
        Me.txtyear11.DataField = "year1"
        Me.txtyear11.Height = 0.2!
        Me.txtyear11.Left = 4.593!
        Me.txtyear11.Name = "txtyear11"
        Me.txtyear11.Style = "font-family: Verdana; text-align: right; ddo-char-set: 1"
        Me.txtyear11.Text = "txtyear11"
        Me.txtyear11.Top = 0.0!
        Me.txtyear11.Width = 0.5419998!
        '
        'txtyear21
        '
        Me.txtyear21.DataField = "year2"
        Me.txtyear21.Height = 0.2!
        Me.txtyear21.Left = 5.396!
        Me.txtyear21.Name = "txtyear21"
        Me.txtyear21.Style = "font-family: Verdana; ddo-char-set: 1"
        Me.txtyear21.Text = "txtyear21"
        Me.txtyear21.Top = 0.0!
        Me.txtyear21.Width = 0.573!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.115!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-style: italic; font-weight: bold; text-align: center; " & _
            "ddo-char-set: 1"
        Me.Label1.Text = "To"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.2810001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Family"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 1.438!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.331!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 1.0!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "vincode"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 2.698!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 0.331!
        Me.TextBox3.Visible = False
        Me.TextBox3.Width = 1.0!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "vincode"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 4.282!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.2910004!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.ColumnGroupKeepTogether = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox2, Me.Label2, Me.Label3, Me.TextBox4})
        Me.GroupHeader1.DataField = "Family"
        Me.GroupHeader1.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.2916667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Family"
        Me.TextBox2.Height = 0.219!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: #FFCC33; font-size: 12pt; font-weight: bold; text-align: cente" & _
            "r; ddo-char-set: 1"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 5.947917!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold; ddo-char-set: 0"
        Me.Label2.Text = "Label2"
        Me.Label2.Top = 0.019!
        Me.Label2.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.948!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "Family"
        Me.Label3.Top = 0.019!
        Me.Label3.Width = 1.0!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.TextBox4.Text = "This Model Year is not Covered"
        Me.TextBox4.Top = 0.019!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 5.948!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'NewActiveReport14
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persist" & _
            " Security Info=False"
        OleDBDataSource1.SQL = "Select * from bikecode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where family = '<%fam%>' and (year1 <= <%y1%> and year2 " & _
            ">= <%y1%>)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by Family , bikec, year1"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Gutter = 1.0!
        Me.PageSettings.Margins.Left = 0.33!
        Me.PageSettings.Margins.Right = 0.33!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.0205!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" & _
                    "olor: Black; font-family: ""Verdana""; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" & _
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtBikec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtyear11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtyear21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtBikec1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtdesc1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtyear11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtyear21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
End Class
