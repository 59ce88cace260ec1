<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Dim MrnotesLabel As System.Windows.Forms.Label
        Dim MdateLabel As System.Windows.Forms.Label
        Dim VendLabel2 As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MaintitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VtwinrefDataSet21 = New EZ_PAM.vtwinrefDataSet21
        Me.MaintitemTableAdapter = New EZ_PAM.vtwinrefDataSet21TableAdapters.maintitemTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.MaintrecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VtwinrefDataSet20 = New EZ_PAM.vtwinrefDataSet20
        Me.VendLabel3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.MdateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.MrnotesTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.VendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VtwinrefDataSet12 = New EZ_PAM.vtwinrefDataSet12
        Me.VendorsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VtwinrefDataSet22 = New EZ_PAM.vtwinrefDataSet22
        Me.VendorsTableAdapter = New EZ_PAM.vtwinrefDataSet12TableAdapters.vendorsTableAdapter
        Me.VendorsTableAdapter1 = New EZ_PAM.vtwinrefDataSet22TableAdapters.vendorsTableAdapter
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MaintrecTableAdapter = New EZ_PAM.vtwinrefDataSet20TableAdapters.maintrecTableAdapter
        Me.VtwinrefDataSet24 = New EZ_PAM.vtwinrefDataSet24
        Me.ProcitemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcitemsTableAdapter = New EZ_PAM.vtwinrefDataSet24TableAdapters.procitemsTableAdapter
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        MrnotesLabel = New System.Windows.Forms.Label
        MdateLabel = New System.Windows.Forms.Label
        VendLabel2 = New System.Windows.Forms.Label
        IDLabel = New System.Windows.Forms.Label
        CType(Me.MaintitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MaintrecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VtwinrefDataSet22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.VtwinrefDataSet24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcitemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MrnotesLabel
        '
        MrnotesLabel.AutoSize = True
        MrnotesLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrnotesLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        MrnotesLabel.Location = New System.Drawing.Point(36, 69)
        MrnotesLabel.Name = "MrnotesLabel"
        MrnotesLabel.Size = New System.Drawing.Size(44, 13)
        MrnotesLabel.TabIndex = 6
        MrnotesLabel.Text = "Notes"
        '
        'MdateLabel
        '
        MdateLabel.AutoSize = True
        MdateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MdateLabel.Location = New System.Drawing.Point(42, 98)
        MdateLabel.Name = "MdateLabel"
        MdateLabel.Size = New System.Drawing.Size(37, 13)
        MdateLabel.TabIndex = 8
        MdateLabel.Text = "Date"
        MdateLabel.Visible = False
        '
        'VendLabel2
        '
        VendLabel2.AutoSize = True
        VendLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VendLabel2.Location = New System.Drawing.Point(35, 58)
        VendLabel2.Name = "VendLabel2"
        VendLabel2.Size = New System.Drawing.Size(53, 13)
        VendLabel2.TabIndex = 10
        VendLabel2.Text = "Vendor"
        VendLabel2.Visible = False
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(492, 150)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(26, 13)
        IDLabel.TabIndex = 12
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 673)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'MaintitemBindingSource
        '
        Me.MaintitemBindingSource.DataMember = "maintitem"
        Me.MaintitemBindingSource.DataSource = Me.VtwinrefDataSet21
        '
        'VtwinrefDataSet21
        '
        Me.VtwinrefDataSet21.DataSetName = "vtwinrefDataSet21"
        Me.VtwinrefDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaintitemTableAdapter
        '
        Me.MaintitemTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(VendLabel2)
        Me.GroupBox1.Controls.Add(Me.VendLabel3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(MdateLabel)
        Me.GroupBox1.Controls.Add(Me.MdateDateTimePicker)
        Me.GroupBox1.Controls.Add(MrnotesLabel)
        Me.GroupBox1.Controls.Add(Me.MrnotesTextBox)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(653, 142)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Edit Maintenance Procedure  Records"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(ResourceManager.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(537, 47)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 25)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Delete All"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.Color.Black
        Me.IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaintrecBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(522, 147)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(10, 14)
        Me.IDTextBox.TabIndex = 13
        '
        'MaintrecBindingSource
        '
        Me.MaintrecBindingSource.DataMember = "maintrec"
        Me.MaintrecBindingSource.DataSource = Me.VtwinrefDataSet20
        '
        'VtwinrefDataSet20
        '
        Me.VtwinrefDataSet20.DataSetName = "vtwinrefDataSet20"
        Me.VtwinrefDataSet20.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendLabel3
        '
        Me.VendLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaintrecBindingSource, "vend", True))
        Me.VendLabel3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendLabel3.Location = New System.Drawing.Point(83, 58)
        Me.VendLabel3.Name = "VendLabel3"
        Me.VendLabel3.Size = New System.Drawing.Size(108, 23)
        Me.VendLabel3.TabIndex = 11
        Me.VendLabel3.Visible = False
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(ResourceManager.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(538, 108)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 25)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MdateDateTimePicker
        '
        Me.MdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MaintrecBindingSource, "mdate", True))
        Me.MdateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MdateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MdateDateTimePicker.Location = New System.Drawing.Point(86, 92)
        Me.MdateDateTimePicker.Name = "MdateDateTimePicker"
        Me.MdateDateTimePicker.Size = New System.Drawing.Size(108, 21)
        Me.MdateDateTimePicker.TabIndex = 9
        Me.MdateDateTimePicker.Visible = False
        '
        'MrnotesTextBox
        '
        Me.MrnotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaintrecBindingSource, "mrnotes", True))
        Me.MrnotesTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrnotesTextBox.Location = New System.Drawing.Point(82, 69)
        Me.MrnotesTextBox.Multiline = True
        Me.MrnotesTextBox.Name = "MrnotesTextBox"
        Me.MrnotesTextBox.Size = New System.Drawing.Size(389, 56)
        Me.MrnotesTextBox.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(ResourceManager.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(537, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 25)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(ResourceManager.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(536, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Delete"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaintrecBindingSource, "servproc", True))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(364, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.MaintrecBindingSource
        Me.ComboBox1.DisplayMember = "servdesc"
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(86, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(323, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.VendorsBindingSource
        Me.ComboBox3.DisplayMember = "vname"
        Me.ComboBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(86, 58)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 12
        Me.ComboBox3.Visible = False
        '
        'VendorsBindingSource
        '
        Me.VendorsBindingSource.DataMember = "vendors"
        Me.VendorsBindingSource.DataSource = Me.VtwinrefDataSet12
        '
        'VtwinrefDataSet12
        '
        Me.VtwinrefDataSet12.DataSetName = "vtwinrefDataSet12"
        Me.VtwinrefDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorsBindingSource1
        '
        Me.VendorsBindingSource1.DataMember = "vendors"
        Me.VendorsBindingSource1.DataSource = Me.VtwinrefDataSet22
        '
        'VtwinrefDataSet22
        '
        Me.VtwinrefDataSet22.DataSetName = "vtwinrefDataSet22"
        Me.VtwinrefDataSet22.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorsTableAdapter
        '
        Me.VendorsTableAdapter.ClearBeforeFill = True
        '
        'VendorsTableAdapter1
        '
        Me.VendorsTableAdapter1.ClearBeforeFill = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.7964602!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 98.40708!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.7079646!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 1.550388!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 96.51972!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.088167!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(675, 162)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(8, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 150)
        Me.Panel1.TabIndex = 0
        '
        'MaintrecTableAdapter
        '
        Me.MaintrecTableAdapter.ClearBeforeFill = True
        '
        'VtwinrefDataSet24
        '
        Me.VtwinrefDataSet24.DataSetName = "vtwinrefDataSet24"
        Me.VtwinrefDataSet24.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProcitemsBindingSource
        '
        Me.ProcitemsBindingSource.DataMember = "procitems"
        Me.ProcitemsBindingSource.DataSource = Me.VtwinrefDataSet24
        '
        'ProcitemsTableAdapter
        '
        Me.ProcitemsTableAdapter.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Black
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.DataSource = Me.ProcitemsBindingSource
        Me.ListBox1.DisplayMember = "cat"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(542, 127)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(10, 17)
        Me.ListBox1.TabIndex = 6
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.Black
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.DataSource = Me.ProcitemsBindingSource
        Me.ListBox2.DisplayMember = "subcat"
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(578, 124)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(10, 17)
        Me.ListBox2.TabIndex = 7
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.Black
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.DataSource = Me.ProcitemsBindingSource
        Me.ListBox3.DisplayMember = "placeID"
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(613, 120)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(10, 17)
        Me.ListBox3.TabIndex = 8
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(675, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form7"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Records"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.DeepPink
        CType(Me.MaintitemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MaintrecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VtwinrefDataSet22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.VtwinrefDataSet24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcitemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VtwinrefDataSet20 As EZ_PAM.vtwinrefDataSet20
    Friend WithEvents MaintrecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaintrecTableAdapter As EZ_PAM.vtwinrefDataSet20TableAdapters.maintrecTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VtwinrefDataSet21 As EZ_PAM.vtwinrefDataSet21
    Friend WithEvents MaintitemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaintitemTableAdapter As EZ_PAM.vtwinrefDataSet21TableAdapters.maintitemTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MrnotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VtwinrefDataSet12 As EZ_PAM.vtwinrefDataSet12
    Friend WithEvents VendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsTableAdapter As EZ_PAM.vtwinrefDataSet12TableAdapters.vendorsTableAdapter
    Friend WithEvents VtwinrefDataSet22 As EZ_PAM.vtwinrefDataSet22
    Friend WithEvents VendorsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsTableAdapter1 As EZ_PAM.vtwinrefDataSet22TableAdapters.vendorsTableAdapter
    Friend WithEvents VendLabel3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VtwinrefDataSet24 As EZ_PAM.vtwinrefDataSet24
    Friend WithEvents ProcitemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcitemsTableAdapter As EZ_PAM.vtwinrefDataSet24TableAdapters.procitemsTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
