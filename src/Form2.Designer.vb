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
