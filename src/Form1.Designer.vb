<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Viewer1 = New DataDynamics.ActiveReports.Viewer.Viewer()
        Me.VtwinrefDataSet = New EZ_PAM.vtwinrefDataSet()
        Me.BikecodeTableAdapter = New EZ_PAM.vtwinrefDataSetTableAdapters.bikecodeTableAdapter()
        Me.VtwinrefDataSet25 = New EZ_PAM.vtwinrefDataSet25()
        Me.BikeTableAdapter = New EZ_PAM.vtwinrefDataSet25TableAdapters.bikeTableAdapter()
        CType(Me.VtwinrefDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox6, Me.Label6, Me.ComboBox1, Me.Label7, Me.TextBox9, Me.Button1, Me.Label10, Me.Label4, Me.Label5, Me.TextBox7, Me.TextBox8, Me.Button2, Me.Button3, Me.Button4, Me.Button5, Me.Button6, Me.TextBox3, Me.Button7})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(230, 640)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "VIN"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(212, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Current Miles"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 66)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 92)
        Me.Label3.Size = New System.Drawing.Size(150, 16)
        Me.Label3.Text = "Service Provider"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(8, 108)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(212, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 138)
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.Text = "Family"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"SOFTAIL", "SPRINGER", "DYNA", "TOURING", "SPORTSTER"})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 154)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 21)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(146, 138)
        Me.Label7.Size = New System.Drawing.Size(74, 16)
        Me.Label7.Text = "Year"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(146, 154)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(74, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(212, 26)
        Me.Button1.Text = "Find Model"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 16)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(80, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 16)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(172, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(8, 236)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(172, 236)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(48, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 270)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(212, 26)
        Me.Button2.Text = "Last Service"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 302)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(212, 26)
        Me.Button3.Text = "Service Schedule"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 334)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(212, 26)
        Me.Button4.Text = "Vendors"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 366)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(212, 26)
        Me.Button5.Text = "Parts Cart"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(8, 398)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(212, 26)
        Me.Button6.Text = "Notes"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(8, 434)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(212, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 458)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(212, 26)
        Me.Button7.Text = "Search Notes"
        '
        'Viewer1
        '
        Me.Viewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Viewer1.Name = "Viewer1"
        '
        'VtwinrefDataSet
        '
        Me.VtwinrefDataSet.DataSetName = "vtwinrefDataSet"
        Me.VtwinrefDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.Viewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "EZ-PAM"
        CType(Me.VtwinrefDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Viewer1 As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents VtwinrefDataSet As EZ_PAM.vtwinrefDataSet
    Friend WithEvents BikecodeTableAdapter As EZ_PAM.vtwinrefDataSetTableAdapters.bikecodeTableAdapter
    Friend WithEvents VtwinrefDataSet25 As EZ_PAM.vtwinrefDataSet25
    Friend WithEvents BikeTableAdapter As EZ_PAM.vtwinrefDataSet25TableAdapters.bikeTableAdapter
End Class
