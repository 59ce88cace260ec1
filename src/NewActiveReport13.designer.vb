<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewActiveReport13
    Inherits DataDynamics.ActiveReports.ActiveReport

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
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport13))
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.txtdesc2 = New DataDynamics.ActiveReports.TextBox
        Me.txtpartnum2 = New DataDynamics.ActiveReports.TextBox
        Me.txtqty1 = New DataDynamics.ActiveReports.TextBox
        Me.txtqty2 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.txtpartnum1 = New DataDynamics.ActiveReports.TextBox
        Me.txtdesc1 = New DataDynamics.ActiveReports.TextBox
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Barcode1 = New DataDynamics.ActiveReports.Barcode
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtdesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpartnum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtqty1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtqty2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpartnum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtdesc2, Me.txtpartnum2, Me.txtqty1})
        Me.Detail1.Height = 0.0!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        '
        'txtdesc2
        '
        Me.txtdesc2.DataField = "desc"
        Me.txtdesc2.Height = 0.2!
        Me.txtdesc2.Left = 0.0!
        Me.txtdesc2.Name = "txtdesc2"
        Me.txtdesc2.Text = "txtdesc2"
        Me.txtdesc2.Top = 0.2!
        Me.txtdesc2.Visible = False
        Me.txtdesc2.Width = 2.208!
        '
        'txtpartnum2
        '
        Me.txtpartnum2.CanShrink = True
        Me.txtpartnum2.DataField = "partnum"
        Me.txtpartnum2.Height = 0.2!
        Me.txtpartnum2.Left = 0.0!
        Me.txtpartnum2.Name = "txtpartnum2"
        Me.txtpartnum2.Text = "txtpartnum2"
        Me.txtpartnum2.Top = 0.0!
        Me.txtpartnum2.Visible = False
        Me.txtpartnum2.Width = 2.208!
        '
        'txtqty1
        '
        Me.txtqty1.DataField = "qty"
        Me.txtqty1.Height = 0.2!
        Me.txtqty1.Left = 1.802!
        Me.txtqty1.Name = "txtqty1"
        Me.txtqty1.Text = "txtqty1"
        Me.txtqty1.Top = 0.0!
        Me.txtqty1.Visible = False
        Me.txtqty1.Width = 0.4059999!
        '
        'txtqty2
        '
        Me.txtqty2.DataField = "qty"
        Me.txtqty2.DistinctField = "qty"
        Me.txtqty2.Height = 0.2!
        Me.txtqty2.Left = 5.782001!
        Me.txtqty2.Name = "txtqty2"
        Me.txtqty2.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtqty2.SummaryGroup = "GroupHeader1"
        Me.txtqty2.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.Group
        Me.txtqty2.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal
        Me.txtqty2.Text = "txtqty2"
        Me.txtqty2.Top = 0.188!
        Me.txtqty2.Width = 0.427!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.ColumnGroupKeepTogether = True
        Me.GroupHeader1.DataField = "partnum"
        Me.GroupHeader1.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtqty2, Me.Label1, Me.txtpartnum1, Me.txtdesc1, Me.Shape1, Me.Barcode1})
        Me.GroupFooter1.Height = 0.7604167!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.365!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Text = "Qty"
        Me.Label1.Top = 0.188!
        Me.Label1.Width = 0.3540001!
        '
        'txtpartnum1
        '
        Me.txtpartnum1.DataField = "partnum"
        Me.txtpartnum1.Height = 0.2!
        Me.txtpartnum1.Left = 1.192093E-07!
        Me.txtpartnum1.Name = "txtpartnum1"
        Me.txtpartnum1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtpartnum1.Text = "txtpartnum1"
        Me.txtpartnum1.Top = 0.188!
        Me.txtpartnum1.Width = 1.573!
        '
        'txtdesc1
        '
        Me.txtdesc1.DataField = "desc"
        Me.txtdesc1.Height = 0.2!
        Me.txtdesc1.Left = 1.625!
        Me.txtdesc1.Name = "txtdesc1"
        Me.txtdesc1.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.txtdesc1.Text = "txtdesc1"
        Me.txtdesc1.Top = 0.188!
        Me.txtdesc1.Width = 2.458!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Blue
        Me.Shape1.Height = 0.03100002!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineColor = System.Drawing.Color.Blue
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.448!
        Me.Shape1.Width = 6.209!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "partnum"
        Me.Barcode1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.Barcode1.Height = 0.375!
        Me.Barcode1.Left = 4.292!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.07300001!
        Me.Barcode1.Width = 0.9789996!
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label2, Me.Picture1})
        Me.PageHeader1.Height = 1.666833!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.35375!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: Black; color: #FFCC33; font-family: Verdana; font-size: 20pt; " & _
            "font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label2.Text = "Shopping List"
        Me.Label2.Top = 1.313!
        Me.Label2.Width = 6.209!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.269!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 0.0!
        Me.Picture1.Width = 2.167!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'NewActiveReport13
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
            "t Security Info=False"
        OleDBDataSource1.SQL = "Select  *  from cart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by partnum"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.322917!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtdesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpartnum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtqty1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtqty2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpartnum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtqty2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtpartnum2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtdesc2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Friend WithEvents txtqty1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtpartnum1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtdesc1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Barcode1 As DataDynamics.ActiveReports.Barcode
    Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture
End Class
