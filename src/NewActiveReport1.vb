''' <summary>
''' Fills a report from on-screen form values and attaches child reports. At report start, text from
''' labels on Form1 and Form2 is copied into text boxes. Each detail record builds two hyperlinks
''' and gives SubReport1 and SubReport2 fresh report instances, the second with its "dvin" parameter
''' set. In the report footer, the model text from Form1.Label4 is narrowed to a model group using
''' the code in Form1.Label10 and the year in Form2.Label1. That group goes to the SubReport3
''' report, and the unchanged model goes to the SubReport4 report. Both forms are read through their
''' default instances, so their labels must be filled before the report runs.
''' </summary>
Public Class NewActiveReport1
    Dim rpt As NewActiveReport2
    Dim rpt1 As NewActiveReport7
    Dim rpt2 As NewActiveReport11
    Dim rpt3 As NewActiveReport12
    Private Sub NewActiveReport1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Values are read live from the open forms; empty labels simply print as empty text boxes.
        TextBox7.Text = Form1.Label10.Text
        TextBox3.Text = Form2.Label1.Text
        TextBox4.Text = Form2.Label2.Text
        TextBox5.Text = Form2.Label3.Text
        TextBox6.Text = Form2.Label6.Text
    End Sub

    Private Sub Detail1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.AfterPrint

    End Sub

    Private Sub Detail1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint
        rpt1 = New NewActiveReport7

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' The hyperlink joins the label's own text and the record's TextBox1 value with a pipe, so
        ' a caption "Parts" and a value "123" give "Parts|123".
        Label2.HyperLink = Label2.Text & "|" & TextBox1.Text
        Label4.HyperLink = Label4.Text & "|" & TextBox1.Text
        ' A new instance is made for each detail record, so a child report is not reused between
        ' records.
        rpt = New NewActiveReport2

        SubReport1.Report = rpt
        rpt1 = New NewActiveReport7
        ' This is the same Form2.Label3 text shown in TextBox5.
        rpt1.Parameters("dvin").Value = Form2.Label3.Text
        SubReport2.report = rpt1

    End Sub

    Private Sub GroupHeader1_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.BeforePrint

    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader1.Format

    End Sub

    Private Sub PageHeader1_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader1.BeforePrint

    End Sub

    Private Sub PageHeader1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader1.Format

    End Sub

    Private Sub ReportFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter1.BeforePrint
        rpt2 = New NewActiveReport11
        rpt3 = New NewActiveReport12
    End Sub

    Private Sub ReportFooter1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportFooter1.Format
        Dim currentmodel As String
        rpt2 = New NewActiveReport11
        ' The group starts as the plain model name; only SOFTAIL and SPRINGER are remapped, and
        ' any other model passes through unchanged.
        currentmodel = Form1.Label4.Text
        If currentmodel = "SOFTAIL" Or currentmodel = "SPRINGER" Then

            ' The label text is compared with a number, so VB converts it to a number, and
            ' non-numeric year text raises an InvalidCastException. The checks are separate Ifs
            ' rather than ElseIf, so a later matching rule overwrites an earlier one.
            If (Form1.Label10.Text = "FLSTC" Or Form1.Label10.Text = "FLSTF") And Form2.Label1.Text = 2000 Then
                currentmodel = "FLSTC/F"
            End If
            If (Form1.Label10.Text = "FXST" Or Form1.Label10.Text = "FXSTB" Or Form1.Label10.Text = "FXSTD") And Form2.Label1.Text = 2000 Then
                currentmodel = "FXST FXSTB"
            End If
            If Form1.Label10.Text = "FXSTS" And Form2.Label1.Text = 2000 Then
                currentmodel = "FXSTS"
            End If
            If Form1.Label10.Text = "FLSTS" And Form2.Label1.Text = 2000 Then
                currentmodel = "FLSTS"
            End If
            ' Like with leading and trailing * matches the text anywhere in the code, so "FLSTF"
            ' in year 2003 becomes "FLS".
            If Form1.Label10.Text Like "*FLS*" And Form2.Label1.Text >= 2001 And Form2.Label1.Text <= 2005 Then
                currentmodel = "FLS"
            End If
            If Form1.Label10.Text Like "*FXS*" And Form2.Label1.Text >= 2001 And Form2.Label1.Text <= 2005 Then
                currentmodel = "FXS"
            End If

            If Form1.Label10.Text Like "*FLS*" And Form2.Label1.Text = 2006 Then
                currentmodel = "FLS"
            End If
            If Form1.Label10.Text = "FXSTD" And Form2.Label1.Text = 2006 Then
                currentmodel = "FXSTD"
            End If
            If (Form1.Label10.Text Like "FXST*" Or Form1.Label10.Text Like "FXSTB*" Or Form1.Label10.Text Like "FXSTS*") And Form1.Label10.Text <> "FXSTD" And Form2.Label1.Text = 2006 Then
                currentmodel = "FXST/B/S"
            End If
            If (Form1.Label10.Text = "FLSTC" Or Form1.Label10.Text = "FLSTN" Or Form1.Label10.Text = "FLSTSC") And Form2.Label1.Text = 2007 Then
                currentmodel = "FLSTC/N FLSTSC"
            End If
            If Form1.Label10.Text = "FLSTF" And Form2.Label1.Text = 2007 Then
                currentmodel = "FLSTF"
            End If

            If Form1.Label10.Text = "FXSTD" And Form2.Label1.Text = 2007 Then
                currentmodel = "FXSTD"
            End If
            If (Form1.Label10.Text = "FXST" Or Form1.Label10.Text = "FXSTC" Or Form1.Label10.Text = "FXSTB") And Form2.Label1.Text >= 2007 And Form2.Label1.Text <= 2008 Then
                currentmodel = "FXST/C/B"
            End If
            If (Form1.Label10.Text = "FLSTC" Or Form1.Label10.Text = "FLSTN" Or Form1.Label10.Text = "FLST") And Form2.Label1.Text = 2008 Then
                currentmodel = "FLST/C/N"
            End If
            If (Form1.Label10.Text = "FLSTF" Or Form1.Label10.Text = "FLSTSB") And Form2.Label1.Text = 2008 Then
                currentmodel = "FLSTF FLSTSB"
            End If
            If (Form1.Label10.Text = "FXCW" Or Form1.Label10.Text = "FXCWC") And Form2.Label1.Text = 2008 Then
                currentmodel = "FXCW FXCWC"
            End If
            If (Form1.Label10.Text = "FLSTC" Or Form1.Label10.Text = "FLSTN" Or Form1.Label10.Text = "FLST") And Form2.Label1.Text = 2009 Then
                currentmodel = "FLST/C/N"
            End If
            If (Form1.Label10.Text = "FLSTSB" Or Form1.Label10.Text = "FLSTF") And Form2.Label1.Text = 2009 Then
                currentmodel = "FLSTF FLSTSB"
            End If
            If (Form1.Label10.Text = "FXST" Or Form1.Label10.Text = "FXSTC" Or Form1.Label10.Text = "FXSTB") And Form2.Label1.Text = 2009 Then
                currentmodel = "FXST/C/B"
            End If
            If (Form1.Label10.Text = "FXCW" Or Form1.Label10.Text = "FXCWC") And Form2.Label1.Text = 2009 Then
                currentmodel = "FXCW FXCWC"
            End If
            If (Form1.Label10.Text = "FLSTF" Or Form1.Label10.Text = "FLSTFB" Or Form1.Label10.Text = "FLSTSB") And Form2.Label1.Text = 2010 Then
                currentmodel = "FLSTF FLSTFB FLSTSB"
            End If
            If (Form1.Label10.Text = "FLSTC" Or Form1.Label10.Text = "FLSTN" Or Form1.Label10.Text = "FLST") And Form2.Label1.Text = 2010 Then
                currentmodel = "FLST/C/N"
            End If
            If (Form1.Label10.Text = "FXSTC" Or Form1.Label10.Text = "FXCWC") And Form2.Label1.Text = 2010 Then
                currentmodel = "FXSTC FXCWC"
            End If

        End If


        ' The parameters are set by position: index 0 takes the year text and index 1 takes the
        ' model group.
        rpt2.Parameters(0).Value = Form2.Label1.Text
        rpt2.Parameters(1).Value = currentmodel
        SubReport3.Report = rpt2

        rpt3 = New NewActiveReport12
        rpt3.Parameters(0).Value = Form2.Label1.Text
        ' Unlike rpt2, this report receives the raw Form1.Label4 model, not the remapped group.
        rpt3.Parameters(1).Value = Form1.Label4.Text
        SubReport4.Report = rpt3

    End Sub

End Class
