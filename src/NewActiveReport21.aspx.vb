''' <summary>
''' A fixed welcome sheet laid out on one detail section, with a banner, three text blocks read from
''' the class resources and a zoomed image, all at the full print width between a zero-height header
''' and a near-zero footer.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class NewActiveReport21
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Has zero height, so the detail section's title banner starts the page.
    ''' </summary>
    Private WithEvents PageHeader1 As DataDynamics.ActiveReports.PageHeader

    ''' <summary>
    ''' Holds every control on the sheet, stacked at fixed Top offsets, so resizing one block means
    ''' moving the blocks below it.
    ''' </summary>
    Private WithEvents Detail1 As DataDynamics.ActiveReports.Detail

    ''' <summary>
    ''' Only about a hundredth of an inch tall, so it takes almost no room at the page bottom.
    ''' </summary>
    Private WithEvents PageFooter1 As DataDynamics.ActiveReports.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport21))
        Me.PageHeader1 = New DataDynamics.ActiveReports.PageHeader
        Me.Detail1 = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.PageFooter1 = New DataDynamics.ActiveReports.PageFooter
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Picture1})
        Me.Detail1.Height = 6.229166!
        Me.Detail1.Name = "Detail1"
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.3232501!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Black; color: #FFCC33; font-family: Verdana; font-size: 18pt; " & _
            "font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.TextBox1.Text = "Welcome To EZ-PAM"
        Me.TextBox1.Top = 0.09375!
        Me.TextBox1.Width = 6.438!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 1.76!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: Verdana; font-weight: bold; text-decoration: none; ddo-char-set: 1"
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.Top = 0.637!
        Me.TextBox2.Width = 6.438!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 1.208!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Verdana; font-weight: bold; ddo-char-set: 1"
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        Me.TextBox3.Top = 2.585!
        Me.TextBox3.Width = 6.438!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 1.231!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-family: Verdana; font-weight: bold; ddo-char-set: 1"
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        Me.TextBox4.Top = 3.875!
        Me.TextBox4.Width = 6.438!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.0!
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 5.167!
        Me.Picture1.Width = 6.438!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.01041669!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'NewActiveReport21
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.43775!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" & _
                    "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Zoomed into a one-inch band starting at Top 5.167, so it ends near 6.167, inside the
    ''' detail's 6.229 height.
    ''' </summary>
    Private WithEvents Picture1 As DataDynamics.ActiveReports.Picture

    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox

    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox

    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Changes nothing at report start, so the layout comes only from InitializeComponent.
    ''' </summary>
    Private Sub NewActiveReport21_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

    End Sub
End Class
