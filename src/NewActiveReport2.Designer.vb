<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewActiveReport2
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport2))
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.TextBox5, Me.TextBox4, Me.TextBox6})
        Me.Detail1.Height = 5.208334E-02!
        Me.Detail1.Name = "Detail1"
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 3.166664E-02!
        Me.SubReport1.Left = 0.0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 1.3E-02!
        Me.SubReport1.Width = 8.572001!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "procitems.cat"
        Me.TextBox5.Height = 0.0!
        Me.TextBox5.Left = 5.99!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 1.862645E-09!
        Me.TextBox5.Visible = False
        Me.TextBox5.Width = 5.225039E-02!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "placeID"
        Me.TextBox4.Height = 0.0!
        Me.TextBox4.Left = 5.812667!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.Top = 6.333335E-02!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 7.233334E-02!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "subcat"
        Me.TextBox6.Height = 0.0!
        Me.TextBox6.Left = 6.136!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Text = "TextBox6"
        Me.TextBox6.Top = 4.2E-02!
        Me.TextBox6.Visible = False
        Me.TextBox6.Width = 9.399986E-02!
        '
        'NewActiveReport2
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persist" & _
            " Security Info=False"
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.89625!
        Me.Script = "Sub Detail1_Format" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su" & _
            "b" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" & _
                    "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic" & _
                    "", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
End Class
