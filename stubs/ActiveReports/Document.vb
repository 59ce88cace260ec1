' Stands in for the DataDynamics ActiveReports library (report engine and viewer, not to be had here): the printed document.
Imports System.Collections.Generic
Imports System.Drawing

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        Portrait
    End Enum

    Public Class Document
        Public ReadOnly Property Pages As New List(Of Page)
        Friend PaperWidth, PaperHeight As Single

        ' The first item holding the text: its page (0-based) goes out in page.
        Public Function Find(text As String, ByRef page As Integer) As Boolean
            For i = 0 To Pages.Count - 1
                If Pages(i).Items.Exists(Function(it) it.Text IsNot Nothing AndAlso it.Text.Contains(text)) Then page = i : Return True
            Next
            Return False
        End Function
    End Class

    Public Class Page
        Public ReadOnly Property Items As New List(Of PageItem)
    End Class

    ' One printed control: Bounds in inches from the paper's top left corner.
    Public Class PageItem
        Public Property Text As String
        Public Property Bounds As RectangleF
        Public Property HyperLink As String
        Public Property Image As Image
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property Alignment As StringAlignment
        Friend Format As String
    End Class
End Namespace
