'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class vtwinrefDataSet12
    Inherits Global.System.Data.DataSet
    
    Private tablevendors As vendorsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property vendors() As vendorsDataTable
        Get
            Return Me.tablevendors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "vtwinrefDataSet12"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/vtwinrefDataSet12.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevendors = New vendorsDataTable
        MyBase.Tables.Add(Me.tablevendors)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class vendorsDataTable
        Inherits Global.EZ_PAM.vtwinrefDataSet.vendorsDataTable
    End Class
End Class
