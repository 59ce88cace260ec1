<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewActiveReport7
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport7))
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.CheckBox1 = New DataDynamics.ActiveReports.CheckBox
        Me.Field1 = New DataDynamics.ActiveReports.Field
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.Label1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label2, Me.CheckBox1})
        Me.Detail1.Height = 0.5978333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Mileage"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 1.26!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.Label1.Text = " Last Mileage Recorded"
        Me.Label1.Top = 0.046!
        Me.Label1.Width = 4.272!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "inccmt"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 4.677!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0.252!
        Me.TextBox2.Visible = False
        Me.TextBox2.Width = 1.0!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 3.407!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Verdana; font-size: 8pt; ddo-char-set: 1"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 0.052!
        Me.TextBox3.Visible = False
        Me.TextBox3.Width = 1.0!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.Top = 0.246!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1979167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Verdana; font-size: 8pt; font-weight: bold; text-align: right; ddo-" & _
            "char-set: 1"
        Me.Label2.Text = ""
        Me.Label2.Top = 0.361!
        Me.Label2.Width = 2.665!
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 2.731!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "background-color: LawnGreen; color: Black; font-family: Verdana; font-size: 10pt" & _
            "; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox1.Text = "Not Necessary"
        Me.CheckBox1.Top = 0.359!
        Me.CheckBox1.Width = 1.541!
        '
        'Field1
        '
        Me.Field1.DefaultValue = Nothing
        Me.Field1.FieldType = DataDynamics.ActiveReports.FieldTypeEnum.External
        Me.Field1.Formula = ""
        Me.Field1.Name = "Field1"
        Me.Field1.Tag = Nothing
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.CrossSectionBox1})
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.0!
        Me.CrossSectionBox1.Left = 0.0!
        Me.CrossSectionBox1.LineColor = System.Drawing.Color.Blue
        Me.CrossSectionBox1.LineWeight = 3.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Radius = 3
        Me.CrossSectionBox1.Right = 4.354167!
        Me.CrossSectionBox1.Top = 0.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'NewActiveReport7
        '
        Me.MasterReport = False
        Me.CalculatedFields.Add(Me.Field1)
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
            "t Security Info=False"
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Field1 As DataDynamics.ActiveReports.Field
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents CheckBox1 As DataDynamics.ActiveReports.CheckBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter

End Class
