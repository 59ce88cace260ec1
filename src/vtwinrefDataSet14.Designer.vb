'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class vtwinrefDataSet14
    Inherits Global.System.Data.DataSet
    
    Private tablepartnum As partnumDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property partnum() As partnumDataTable
        Get
            Return Me.tablepartnum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "vtwinrefDataSet14"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/vtwinrefDataSet14.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepartnum = New partnumDataTable
        MyBase.Tables.Add(Me.tablepartnum)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class partnumDataTable
        Inherits Global.EZ_PAM.vtwinrefDataSet.partnumDataTable
    End Class
End Class
