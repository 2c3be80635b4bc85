''' <summary>
''' Builds a two-row HTML table from fourteen text boxes when the generate button is clicked: the
''' seven txt boxes give the header cells and the seven txtc boxes give the data cells. The finished
''' markup is written into txtend, and a separate button closes the application.
''' </summary>
Public Class Form9
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click

        ' Application.Exit closes every open form of the application, not only this one.
        Application.Exit()

    End Sub

    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click

        ' Box text goes into the markup as typed, so any tags entered in a box become part of the
        ' table.
        Dim fh1 As String = txt1.Text
        Dim fh2 As String = txt2.Text
        Dim fh3 As String = txt3.Text
        Dim fh4 As String = txt4.Text
        Dim fh5 As String = txt5.Text
        Dim fh6 As String = txt6.Text
        Dim fh7 As String = txt7.Text
        Dim fc1 As String = txtc1.Text
        Dim fc2 As String = txtc2.Text
        Dim fc3 As String = txtc3.Text
        Dim fc4 As String = txtc4.Text
        Dim fc5 As String = txtc5.Text
        Dim fc6 As String = txtc6.Text
        Dim fc7 As String = txtc7.Text

        ' Plain assignment replaces earlier output, so clicking again regenerates the table
        ' instead of appending to it.
        txtend.Text = "<table><tbody><tr>" & Environment.NewLine & "<th>" & fh1 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh2 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh3 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh4 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh5 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh6 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & fh7 & "</th></tr>"
        ' The header row closes on the previous line, and the data row opens here.
        txtend.Text = txtend.Text & Environment.NewLine & "<tr><td>" & fc1 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc2 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc3 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc4 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc5 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc6 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & fc7 & "</td></tr>"
        ' Even with every box empty, the output keeps its full 16-line shape with fourteen empty
        ' cells.
        txtend.Text = txtend.Text & Environment.NewLine & "</tbody></table>"

    End Sub

End Class
