Imports EZ_PAM

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh vtwinref.mdb in the program's folder, built from vtwinref.sql the way the program
''' builds it on start, and the program's default form instances.
''' </summary>
Friend Module TestDb

    Friend Sub Fresh()
        Dim db As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vtwinref.mdb")
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        If IO.File.Exists(db) Then IO.File.Delete(db)
        EZ_PAM.My.MyApplication.CreateDatabase(db)
    End Sub

    Friend Function Exec(ByVal sql As String) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection(EZ_PAM.My.MySettings.Default.vtwinrefConnectionString)
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Each printed item's text, with "=link" after a linked one, joined by "/".</summary>
    Friend Function Printed(ByVal v As DataDynamics.ActiveReports.Viewer.Viewer) As String
        Return String.Join("/", v.Document.Pages.SelectMany(Function(p) p.Items).Select(Function(it) it.Text & If(String.IsNullOrEmpty(it.HyperLink), "", "=" & it.HyperLink)))
    End Function

    ''' <summary>A mouse click on the middle of the item that carries the link.</summary>
    Friend Sub Click(ByVal v As DataDynamics.ActiveReports.Viewer.Viewer, ByVal link As String)
        Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim d = v.Document
        Dim s As Single = 96 * v.ReportViewer.Zoom
        Dim paper As Single = CSng(d.GetType().GetField("PaperHeight", Hidden).GetValue(d))
        For i = 0 To d.Pages.Count - 1
            For Each it In d.Pages(i).Items.Where(Function(x) x.HyperLink = link)
                Dim x = 10 + v.AutoScrollPosition.X + (it.Bounds.X + it.Bounds.Width / 2) * s
                Dim y = 10 + i * (paper * s + 10) + v.AutoScrollPosition.Y + (it.Bounds.Y + it.Bounds.Height / 2) * s
                GetType(Windows.Forms.Control).GetMethod("OnMouseClick", Hidden).Invoke(v, {New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, CInt(x), CInt(y), 0)})
                Return
            Next
        Next
        Throw New Xunit.Sdk.XunitException("no link " & link & " in " & Printed(v))
    End Sub

    Friend ReadOnly Property Forms() As EZ_PAM.My.MyProject.MyForms
        Get
            Return EZ_PAM.My.MyProject.Forms
        End Get
    End Property
End Module
