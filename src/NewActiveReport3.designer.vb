<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class NewActiveReport3
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As DataDynamics.ActiveReports.DataSources.OleDBDataSource = New DataDynamics.ActiveReports.DataSources.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport3))
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.txtpartnumid1 = New DataDynamics.ActiveReports.TextBox
        Me.txtdesc1 = New DataDynamics.ActiveReports.TextBox
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtpartnumid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtpartnumid1, Me.txtdesc1, Me.SubReport1, Me.Shape1, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox8})
        Me.Detail1.Height = 0.5625!
        Me.Detail1.Name = "Detail1"
        '
        'txtpartnumid1
        '
        Me.txtpartnumid1.DataField = "oemnum"
        Me.txtpartnumid1.Height = 0.2!
        Me.txtpartnumid1.Left = 0!
        Me.txtpartnumid1.Name = "txtpartnumid1"
        Me.txtpartnumid1.Style = "font-family: Verdana; font-size: 9pt; ddo-char-set: 1"
        Me.txtpartnumid1.Text = "txtpartnumid1"
        Me.txtpartnumid1.Top = 0.03!
        Me.txtpartnumid1.Width = 1.615!
        '
        'txtdesc1
        '
        Me.txtdesc1.CanShrink = True
        Me.txtdesc1.DataField = "partnum.desc"
        Me.txtdesc1.Height = 0.2!
        Me.txtdesc1.Left = 1.74!
        Me.txtdesc1.Name = "txtdesc1"
        Me.txtdesc1.Style = "font-family: Verdana; font-size: 9pt; ddo-char-set: 1"
        Me.txtdesc1.Text = "txtdesc1"
        Me.txtdesc1.Top = 0.03!
        Me.txtdesc1.Width = 2.792!
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.2!
        Me.SubReport1.Left = 4.592!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 0.03!
        Me.SubReport1.Width = 2.219!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.LawnGreen
        Me.Shape1.Height = 0.05233335!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.489!
        Me.Shape1.Width = 6.208!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Catagories.ID"
        Me.TextBox1.Height = 0.15625!
        Me.TextBox1.Left = 6.937!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.07399994!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.1044167!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "subcat.ID"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 6.844!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Top = 0.07399994!
        Me.TextBox2.Visible = False
        Me.TextBox2.Width = 0.0933336!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "placement.id"
        Me.TextBox3.Height = 0.2291667!
        Me.TextBox3.Left = 6.958!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox3.Top = 0.2300003!
        Me.TextBox3.Visible = False
        Me.TextBox3.Width = 0.08316678!
        '
        'TextBox4
        '
        Me.TextBox4.CanShrink = True
        Me.TextBox4.DataField = "partnum.notes"
        Me.TextBox4.Height = 0.05400002!
        Me.TextBox4.Left = 0.07300001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-family: Verdana; font-size: 9pt; ddo-char-set: 1"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.Top = 0.28!
        Me.TextBox4.Width = 4.520833!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "fitment.notes"
        Me.TextBox8.Height = 0.04233336!
        Me.TextBox8.Left = 0.07300001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Text = "TextBox8"
        Me.TextBox8.Top = 0.4166667!
        Me.TextBox8.Width = 4.519!
        '
        'TextBox5
        '
        Me.TextBox5.CanShrink = True
        Me.TextBox5.DataField = "cat"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Verdana; font-size: 9.75pt; font-weight: bold"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 1.334!
        '
        'TextBox6
        '
        Me.TextBox6.CanShrink = True
        Me.TextBox6.DataField = "scat"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 1.334!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-family: Verdana; font-size: 9.75pt; font-weight: bold"
        Me.TextBox6.Text = "TextBox6"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 1.312!
        '
        'TextBox7
        '
        Me.TextBox7.CanShrink = True
        Me.TextBox7.DataField = "Fits"
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 2.646!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-family: Verdana; font-size: 9.75pt; font-weight: bold"
        Me.TextBox7.Text = "TextBox7"
        Me.TextBox7.Top = 0!
        Me.TextBox7.Width = 2.437!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.GroupHeader1.Height = 0.2291667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanShrink = True
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'NewActiveReport3
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\vtwinref.mdb;Persis" & _
            "t Security Info=False"
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.2185!
        Me.Script = "Sub Detail1_Format" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & vbTab & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtpartnumid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtpartnumid1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtdesc1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
End Class
