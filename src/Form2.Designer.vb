<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Viewer1 = New DataDynamics.ActiveReports.Viewer.Viewer()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.ListBox14 = New System.Windows.Forms.ListBox()
        Me.ListBox15 = New System.Windows.Forms.ListBox()
        Me.ListBox16 = New System.Windows.Forms.ListBox()
        Me.ListBox17 = New System.Windows.Forms.ListBox()
        Me.ListBox18 = New System.Windows.Forms.ListBox()
        Me.ListBox19 = New System.Windows.Forms.ListBox()
        Me.ListBox20 = New System.Windows.Forms.ListBox()
        Me.ListBox21 = New System.Windows.Forms.ListBox()
        Me.ListBox22 = New System.Windows.Forms.ListBox()
        Me.ListBox23 = New System.Windows.Forms.ListBox()
        Me.ListBox24 = New System.Windows.Forms.ListBox()
        Me.ListBox25 = New System.Windows.Forms.ListBox()
        Me.ListBox26 = New System.Windows.Forms.ListBox()
        Me.VtwinrefDataSet9 = New EZ_PAM.vtwinrefDataSet9()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServprocTableAdapter1 = New EZ_PAM.vtwinrefDataSet9TableAdapters.servprocTableAdapter()
        Me.VtwinrefDataSet10 = New EZ_PAM.vtwinrefDataSet10()
        Me.ServproctempTableAdapter = New EZ_PAM.vtwinrefDataSet10TableAdapters.servproctempTableAdapter()
        Me.VtwinrefDataSet13 = New EZ_PAM.vtwinrefDataSet13()
        Me.CartTableAdapter = New EZ_PAM.vtwinrefDataSet13TableAdapters.cartTableAdapter()
        Me.MaintrecTableAdapter = New EZ_PAM.vtwinrefDataSetTableAdapters.maintrecTableAdapter()
        Me.MaintitemTableAdapter = New EZ_PAM.vtwinrefDataSetTableAdapters.maintitemTableAdapter()
        CType(Me.VtwinrefDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 16)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 26)
        Me.Button1.Text = "Save Service"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(8, 128)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(184, 26)
        Me.Button31.Text = "Service History"
        '
        'ListBox6
        '
        Me.ListBox6.DataSource = Me.BindingSource1
        Me.ListBox6.DisplayMember = "servproc"
        Me.ListBox6.Location = New System.Drawing.Point(8, 170)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox7
        '
        Me.ListBox7.DataSource = Me.BindingSource1
        Me.ListBox7.DisplayMember = "m2500"
        Me.ListBox7.Location = New System.Drawing.Point(16, 170)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox8
        '
        Me.ListBox8.DataSource = Me.BindingSource1
        Me.ListBox8.DisplayMember = "m5000"
        Me.ListBox8.Location = New System.Drawing.Point(24, 170)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox9
        '
        Me.ListBox9.DataSource = Me.BindingSource1
        Me.ListBox9.DisplayMember = "m7500"
        Me.ListBox9.Location = New System.Drawing.Point(32, 170)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox10
        '
        Me.ListBox10.DataSource = Me.BindingSource1
        Me.ListBox10.DisplayMember = "m10000"
        Me.ListBox10.Location = New System.Drawing.Point(40, 170)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox11
        '
        Me.ListBox11.DataSource = Me.BindingSource1
        Me.ListBox11.DisplayMember = "m12500"
        Me.ListBox11.Location = New System.Drawing.Point(48, 170)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox12
        '
        Me.ListBox12.DataSource = Me.BindingSource1
        Me.ListBox12.DisplayMember = "m15000"
        Me.ListBox12.Location = New System.Drawing.Point(56, 170)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox13
        '
        Me.ListBox13.DataSource = Me.BindingSource1
        Me.ListBox13.DisplayMember = "m17500"
        Me.ListBox13.Location = New System.Drawing.Point(64, 170)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox14
        '
        Me.ListBox14.DataSource = Me.BindingSource1
        Me.ListBox14.DisplayMember = "m20000"
        Me.ListBox14.Location = New System.Drawing.Point(72, 170)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox15
        '
        Me.ListBox15.DataSource = Me.BindingSource1
        Me.ListBox15.DisplayMember = "m22500"
        Me.ListBox15.Location = New System.Drawing.Point(80, 170)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox16
        '
        Me.ListBox16.DataSource = Me.BindingSource1
        Me.ListBox16.DisplayMember = "m25000"
        Me.ListBox16.Location = New System.Drawing.Point(88, 170)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox17
        '
        Me.ListBox17.DataSource = Me.BindingSource1
        Me.ListBox17.DisplayMember = "m27500"
        Me.ListBox17.Location = New System.Drawing.Point(96, 170)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox18
        '
        Me.ListBox18.DataSource = Me.BindingSource1
        Me.ListBox18.DisplayMember = "m30000"
        Me.ListBox18.Location = New System.Drawing.Point(104, 170)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox19
        '
        Me.ListBox19.DataSource = Me.BindingSource1
        Me.ListBox19.DisplayMember = "m32500"
        Me.ListBox19.Location = New System.Drawing.Point(112, 170)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox20
        '
        Me.ListBox20.DataSource = Me.BindingSource1
        Me.ListBox20.DisplayMember = "m35000"
        Me.ListBox20.Location = New System.Drawing.Point(120, 170)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox21
        '
        Me.ListBox21.DataSource = Me.BindingSource1
        Me.ListBox21.DisplayMember = "m37500"
        Me.ListBox21.Location = New System.Drawing.Point(128, 170)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox22
        '
        Me.ListBox22.DataSource = Me.BindingSource1
        Me.ListBox22.DisplayMember = "m40000"
        Me.ListBox22.Location = New System.Drawing.Point(136, 170)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox23
        '
        Me.ListBox23.DataSource = Me.BindingSource1
        Me.ListBox23.DisplayMember = "m42500"
        Me.ListBox23.Location = New System.Drawing.Point(144, 170)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox24
        '
        Me.ListBox24.DataSource = Me.BindingSource1
        Me.ListBox24.DisplayMember = "m45000"
        Me.ListBox24.Location = New System.Drawing.Point(152, 170)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox25
        '
        Me.ListBox25.DataSource = Me.BindingSource1
        Me.ListBox25.DisplayMember = "m47500"
        Me.ListBox25.Location = New System.Drawing.Point(160, 170)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.Size = New System.Drawing.Size(6, 4)
        '
        'ListBox26
        '
        Me.ListBox26.DataSource = Me.BindingSource1
        Me.ListBox26.DisplayMember = "m50000"
        Me.ListBox26.Location = New System.Drawing.Point(168, 170)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.Size = New System.Drawing.Size(6, 4)
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label6, Me.Button1, Me.Button31, Me.ListBox6, Me.ListBox7, Me.ListBox8, Me.ListBox9, Me.ListBox10, Me.ListBox11, Me.ListBox12, Me.ListBox13, Me.ListBox14, Me.ListBox15, Me.ListBox16, Me.ListBox17, Me.ListBox18, Me.ListBox19, Me.ListBox20, Me.ListBox21, Me.ListBox22, Me.ListBox23, Me.ListBox24, Me.ListBox25, Me.ListBox26})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 640)
        '
        'Viewer1
        '
        Me.Viewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Viewer1.Name = "Viewer1"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "servproc"
        Me.BindingSource1.DataSource = Me.VtwinrefDataSet9
        '
        'VtwinrefDataSet9
        '
        Me.VtwinrefDataSet9.DataSetName = "vtwinrefDataSet9"
        Me.VtwinrefDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VtwinrefDataSet10
        '
        Me.VtwinrefDataSet10.DataSetName = "vtwinrefDataSet10"
        Me.VtwinrefDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VtwinrefDataSet13
        '
        Me.VtwinrefDataSet13.DataSetName = "vtwinrefDataSet13"
        Me.VtwinrefDataSet13.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ServprocTableAdapter1.ClearBeforeFill = True
        Me.ServproctempTableAdapter.ClearBeforeFill = True
        Me.CartTableAdapter.ClearBeforeFill = True
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.Viewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form2"
        Me.Text = "Service Schedule"
        CType(Me.VtwinrefDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents VtwinrefDataSet As EZ_PAM.vtwinrefDataSet
    Friend WithEvents FitmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FitmentTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.fitmentTableAdapter
    Friend WithEvents CatagoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatagoriesTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.catagoriesTableAdapter
    Friend WithEvents SubcatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubcatTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.subcatTableAdapter
    Friend WithEvents PlacementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlacementTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.placementTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PartnumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartnumTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.partnumTableAdapter
    Friend WithEvents PlacementBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PartnumBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.vendorsTableAdapter
    Friend WithEvents MaintitemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaintitemTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.maintitemTableAdapter
    Friend WithEvents ServBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.servTableAdapter
    Friend WithEvents MaintrecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaintrecTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.maintrecTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VtwinrefDataSet1 As EZ_PAM.vtwinrefDataSet1
    Friend WithEvents ProcsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcsTableAdapter As EZ_PAM.vtwinrefDataSet1TableAdapters.procsTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VtwinrefDataSet2 As EZ_PAM.vtwinrefDataSet2
    Friend WithEvents VtwinrefDataSet3 As EZ_PAM.vtwinrefDataSet3
    Friend WithEvents SubcatBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SubcatTableAdapter1 As EZ_PAM.vtwinrefDataSet3TableAdapters.subcatTableAdapter
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents VtwinrefDataSet4 As EZ_PAM.vtwinrefDataSet4
    Friend WithEvents SubcatBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SubcatTableAdapter2 As EZ_PAM.vtwinrefDataSet4TableAdapters.subcatTableAdapter
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents VtwinrefDataSet5 As EZ_PAM.vtwinrefDataSet5
    Friend WithEvents PlacementBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents PlacementTableAdapter1 As EZ_PAM.vtwinrefDataSet5TableAdapters.placementTableAdapter
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents VtwinrefDataSet7 As EZ_PAM.vtwinrefDataSet7
    Friend WithEvents FitmentBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FitmentTableAdapter1 As EZ_PAM.vtwinrefDataSet7TableAdapters.fitmentTableAdapter
    Friend WithEvents VtwinrefDataSet6 As EZ_PAM.vtwinrefDataSet6
    Friend WithEvents PartnumBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents PartnumTableAdapter1 As EZ_PAM.vtwinrefDataSet6TableAdapters.partnumTableAdapter
    Friend WithEvents FitmentBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents FitmentTableAdapter2 As EZ_PAM.vtwinrefDataSet6TableAdapters.fitmentTableAdapter
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents BikecodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BikecodeTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.bikecodeTableAdapter
    Friend WithEvents BikecodeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VtwinrefDataSet8 As EZ_PAM.vtwinrefDataSet8
    Friend WithEvents ServprocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServprocTableAdapter As EZ_PAM.vtwinrefDataSet8TableAdapters.servprocTableAdapter
    Friend WithEvents VtwinrefDataSet9 As EZ_PAM.vtwinrefDataSet9
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ServprocTableAdapter1 As EZ_PAM.vtwinrefDataSet9TableAdapters.servprocTableAdapter
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox13 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox14 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox15 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox16 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox17 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox18 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox19 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox20 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox22 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox23 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox24 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox25 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox26 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VtwinrefDataSet10 As EZ_PAM.vtwinrefDataSet10
    Friend WithEvents ServproctempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServproctempTableAdapter As EZ_PAM.vtwinrefDataSet10TableAdapters.servproctempTableAdapter
    Friend WithEvents VtwinrefDataSet12 As EZ_PAM.vtwinrefDataSet12
    Friend WithEvents VendorsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsTableAdapter1 As EZ_PAM.vtwinrefDataSet12TableAdapters.vendorsTableAdapter
    Friend WithEvents VnotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents VnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VaddyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VfaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vaddy2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents VphoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VcityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VzipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VstateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents ListBox27 As System.Windows.Forms.ListBox
    Friend WithEvents VtwinrefDataSet13 As EZ_PAM.vtwinrefDataSet13
    Friend WithEvents CartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CartTableAdapter As EZ_PAM.vtwinrefDataSet13TableAdapters.cartTableAdapter
    Friend WithEvents PartnumBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents FitmentBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents VtwinrefDataSet14 As EZ_PAM.vtwinrefDataSet14
    Friend WithEvents PartnumBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents PartnumTableAdapter2 As EZ_PAM.vtwinrefDataSet14TableAdapters.partnumTableAdapter
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Viewer1 As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents ListBox28 As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
