''' <summary>
''' Turns twelve text boxes into an HTML table: the six txt boxes become one header row and the six
''' txtc boxes one data row, written line by line into txtend when cmdgen is clicked.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' Application.Exit closes every open form of the program, not only this one.
    ''' </summary>
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        Application.Exit()
    End Sub


    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click
        Dim t1, t2, t3, t4, t5, t6, tc1, tc2, tc3, tc4, tc5, tc6 As String
        t1 = txt1.Text
        t2 = txt2.Text
        t3 = txt3.Text
        t4 = txt4.Text
        t5 = txt5.Text
        t6 = txt6.Text
        tc1 = txtc1.Text
        tc2 = txtc2.Text
        tc3 = txtc3.Text
        tc4 = txtc4.Text
        tc5 = txtc5.Text
        tc6 = txtc6.Text
        ' Plain assignment rather than appending, so each click replaces whatever the output box
        ' held before.
        txtend.Text = "<table><tbody><tr>" & Environment.NewLine & _
                      "<th>" & t1 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & t2 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & t3 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & t4 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & t5 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & t6 & "</th></tr>"
        ' Data cells line up with headers by position, so txtc1 sits under txt1; an empty box
        ' still yields a cell such as <td></td>.
        txtend.Text = txtend.Text & Environment.NewLine & "<tr><td>" & tc1 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & tc2 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & tc3 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & tc4 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & tc5 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & tc6 & "</td></tr>"
        txtend.Text = txtend.Text & Environment.NewLine & "</tbody></table>"
    End Sub
End Class
