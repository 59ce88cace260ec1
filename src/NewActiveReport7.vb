''' <summary>
''' Builds a mileage service reminder: ReportStart copies the setting from Form1.TextBox2 into
''' TextBox3, PageStart sets TextBox4 to that setting minus the sum of TextBox2 and TextBox1, and
''' Detail1_Format turns the sign of TextBox4 into a red "over" or green "left" message and
''' checkbox. For example, a setting of 5000 with values of 1000 and 3000 gives 1000, shown as 1000
''' miles over.
''' </summary>
Public Class NewActiveReport7

    Private Sub Detail1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.AfterPrint

    End Sub
    Private Sub Detail1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint

    End Sub
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        'Label sections showing.....


        If TextBox4.Value Is Nothing Then
            Label2.Visible = False
            CheckBox1.Visible = False
        End If
        Label1.Text = "The last Record For this Procedure Was At " & TextBox1.Text & " Miles"
        ' Zero counts as over, so exactly reaching the setting is marked DO ASAP.
        If TextBox4.Value >= 0 Then
            Label2.Text = "You Are " & TextBox4.Text & " Miles Over "
            Label2.ForeColor = Color.Red

            CheckBox1.BackColor = Color.Red

            CheckBox1.Text = " DO ASAP"

        End If
        If TextBox4.Value < 0 Then
            Label2.ForeColor = Color.Green
            ' The negative remainder is flipped before TextBox4.Text is read back, so -250 is
            ' shown as 250 miles left.
            TextBox4.Value = TextBox4.Value * -1
            Label2.Text = "You Still Have " & TextBox4.Text & " Miles Left"

            CheckBox1.BackColor = Color.Lime


            CheckBox1.Text = "Not Necessary"
            Detail1.BackColor = Color.Transparent
        End If

    End Sub

    Private Sub NewActiveReport7_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

    End Sub

    Private Sub NewActiveReport7_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.PageStart
        ' If any of the three inputs is not numeric, the handler exits and TextBox4 keeps its
        ' current value for this page.
        If Not (IsNumeric(TextBox1.Value) AndAlso IsNumeric(TextBox2.Value) AndAlso IsNumeric(Form1.TextBox2.Text)) Then Exit Sub
        Dim CurrentMileage As Integer = CInt(TextBox1.Value)
        Dim LastServiceMileage As Integer = CInt(TextBox2.Value)
        Dim CurrentSettingMileage As Integer = CInt(Form1.TextBox2.Text)

        ' TextBox4 is recalculated only when TextBox2 is positive.
        If TextBox2.Value > 0 Then
            TextBox4.Value = CurrentSettingMileage - (LastServiceMileage + CurrentMileage)
        End If

    End Sub

    Private Sub NewActiveReport7_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        TextBox3.Text = Form1.TextBox2.Text
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

    End Sub
End Class
