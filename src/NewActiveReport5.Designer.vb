<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class NewActiveReport5
	Inherits DataDynamics.ActiveReports.ActiveReport
	
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport5))
        OleDBDataSource1 = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.txtID1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvname1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvaddy1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvaddy21 = New DataDynamics.ActiveReports.TextBox
        Me.txtvcity1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvstate1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvzip1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvphone1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvfax1 = New DataDynamics.ActiveReports.TextBox
        Me.txtvnotes1 = New DataDynamics.ActiveReports.TextBox
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvname1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvaddy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvaddy21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvcity1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvstate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvzip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvphone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvfax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvnotes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Picture1})
        Me.PageHeader1.Height = 1.5935!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.304!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Black; color: #FFCC33; font-size: 18pt; font-weight: bold; tex" & _
            "t-align: center"
        Me.Label1.Text = "Vendors"
        Me.Label1.Top = 1.289!
        Me.Label1.Width = 6.156!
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
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtID1, Me.txtvname1, Me.txtvaddy1, Me.txtvaddy21, Me.txtvcity1, Me.txtvstate1, Me.txtvzip1, Me.txtvphone1, Me.txtvfax1, Me.txtvnotes1, Me.Shape1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10})
        Me.Detail1.Height = 1.856167!
        Me.Detail1.Name = "Detail1"
        '
        'txtID1
        '
        Me.txtID1.DataField = "ID"
        Me.txtID1.Height = 0.2!
        Me.txtID1.Left = 5.668!
        Me.txtID1.Name = "txtID1"
        Me.txtID1.Style = "background-color: YellowGreen"
        Me.txtID1.Text = "txtID1"
        Me.txtID1.Top = 0.09200001!
        Me.txtID1.Visible = False
        Me.txtID1.Width = 0.1050003!
        '
        'txtvname1
        '
        Me.txtvname1.DataField = "vname"
        Me.txtvname1.Height = 0.2!
        Me.txtvname1.Left = 0.8800001!
        Me.txtvname1.Name = "txtvname1"
        Me.txtvname1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvname1.Text = "txtvname1"
        Me.txtvname1.Top = 0!
        Me.txtvname1.Width = 2.188!
        '
        'txtvaddy1
        '
        Me.txtvaddy1.DataField = "vaddy"
        Me.txtvaddy1.Height = 0.2!
        Me.txtvaddy1.Left = 0.8800001!
        Me.txtvaddy1.Name = "txtvaddy1"
        Me.txtvaddy1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvaddy1.Text = "txtvaddy1"
        Me.txtvaddy1.Top = 0.2920001!
        Me.txtvaddy1.Width = 2.188!
        '
        'txtvaddy21
        '
        Me.txtvaddy21.DataField = "vaddy2"
        Me.txtvaddy21.Height = 0.2!
        Me.txtvaddy21.Left = 0.8800001!
        Me.txtvaddy21.Name = "txtvaddy21"
        Me.txtvaddy21.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvaddy21.Text = "txtvaddy21"
        Me.txtvaddy21.Top = 0.583!
        Me.txtvaddy21.Width = 2.188!
        '
        'txtvcity1
        '
        Me.txtvcity1.DataField = "vcity"
        Me.txtvcity1.Height = 0.2!
        Me.txtvcity1.Left = 0.8800001!
        Me.txtvcity1.Name = "txtvcity1"
        Me.txtvcity1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvcity1.Text = "txtvcity1"
        Me.txtvcity1.Top = 0.8650001!
        Me.txtvcity1.Width = 2.188!
        '
        'txtvstate1
        '
        Me.txtvstate1.DataField = "vstate"
        Me.txtvstate1.Height = 0.2!
        Me.txtvstate1.Left = 0.8800001!
        Me.txtvstate1.Name = "txtvstate1"
        Me.txtvstate1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvstate1.Text = "txtvstate1"
        Me.txtvstate1.Top = 1.177!
        Me.txtvstate1.Width = 0.969!
        '
        'txtvzip1
        '
        Me.txtvzip1.DataField = "vzip"
        Me.txtvzip1.Height = 0.2!
        Me.txtvzip1.Left = 0.8800001!
        Me.txtvzip1.Name = "txtvzip1"
        Me.txtvzip1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvzip1.Text = "txtvzip1"
        Me.txtvzip1.Top = 1.458!
        Me.txtvzip1.Width = 1.0!
        '
        'txtvphone1
        '
        Me.txtvphone1.DataField = "vphone"
        Me.txtvphone1.Height = 0.2!
        Me.txtvphone1.Left = 3.95!
        Me.txtvphone1.Name = "txtvphone1"
        Me.txtvphone1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvphone1.Text = "txtvphone1"
        Me.txtvphone1.Top = 0!
        Me.txtvphone1.Width = 1.0!
        '
        'txtvfax1
        '
        Me.txtvfax1.DataField = "vfax"
        Me.txtvfax1.Height = 0.2!
        Me.txtvfax1.Left = 3.95!
        Me.txtvfax1.Name = "txtvfax1"
        Me.txtvfax1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvfax1.Text = "txtvfax1"
        Me.txtvfax1.Top = 0.2920001!
        Me.txtvfax1.Width = 1.0!
        '
        'txtvnotes1
        '
        Me.txtvnotes1.DataField = "vnotes"
        Me.txtvnotes1.Height = 1.075!
        Me.txtvnotes1.Left = 3.898!
        Me.txtvnotes1.Name = "txtvnotes1"
        Me.txtvnotes1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtvnotes1.Text = "txtvnotes1"
        Me.txtvnotes1.Top = 0.5829999!
        Me.txtvnotes1.Width = 1.979!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Firebrick
        Me.Shape1.Height = 0.06200004!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 1.773!
        Me.Shape1.Width = 5.877!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label2.Text = "Name"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.7500001!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "Address 1"
        Me.Label3.Top = 0.292!
        Me.Label3.Width = 0.7500001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label4.Text = "Address 2"
        Me.Label4.Top = 0.583!
        Me.Label4.Width = 0.7500001!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label5.Text = "City"
        Me.Label5.Top = 0.8650001!
        Me.Label5.Width = 0.7500001!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "State"
        Me.Label6.Top = 1.177!
        Me.Label6.Width = 0.7500001!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Verdana; font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label7.Text = "Zip"
        Me.Label7.Top = 1.458!
        Me.Label7.Width = 0.7500001!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.336!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label8.Text = "Phone"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.562!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.336!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label9.Text = "Fax"
        Me.Label9.Top = 0.292!
        Me.Label9.Width = 0.4060004!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.336!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Verdana; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label10.Text = "Notes"
        Me.Label10.Top = 0.583!
        Me.Label10.Width = 0.562!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'NewActiveReport5
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persist" & _
            " Security Info=False"
        OleDBDataSource1.SQL = "Select * from vendors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by vname"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.15625!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvname1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvaddy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvaddy21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvcity1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvstate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvzip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvphone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvfax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvnotes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents txtID1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvname1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvaddy1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvaddy21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvcity1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvstate1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvzip1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvphone1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvfax1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtvnotes1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
End Class
