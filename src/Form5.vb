''' <summary>
''' Builds a two-row HTML table, with four headers and four data cells, from eight text boxes and
''' writes the markup into txtend when cmdgen is clicked; cmdexit ends the application.
''' </summary>
Public Class Form5

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        ' Application.Exit closes every open form, not just this one.
        Application.Exit()
    End Sub

    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click

        Dim c1, c2, c3, c4, h1, h2, h3, h4 As String
        ' Empty boxes still produce empty cells.
        h1 = txt1.Text
        h2 = txt2.Text
        h3 = txt3.Text
        h4 = txt4.Text
        c1 = txtc1.Text
        c2 = txtc2.Text
        c3 = txtc3.Text
        c4 = txtc4.Text
        ' This assignment replaces any earlier output, so each click starts fresh; the following
        ' lines append one cell per line.
        txtend.Text = "<table><tbody><tr>" + Environment.NewLine + "<th>" + h1 + "</th>"
        txtend.Text = txtend.Text + Environment.NewLine + "<th>" + h2 + "</th>"
        txtend.Text = txtend.Text + Environment.NewLine + "<th>" + h3 + "</th>"
        txtend.Text = txtend.Text + Environment.NewLine + "<th>" + h4 + "</th></tr>"
        txtend.Text = txtend.Text + Environment.NewLine + "<tr><td>" + c1 + "</td>"
        txtend.Text = txtend.Text + Environment.NewLine + "<td>" + c2 + "</td>"
        txtend.Text = txtend.Text + Environment.NewLine + "<td>" + c3 + "</td>"
        txtend.Text = txtend.Text + Environment.NewLine + "<td>" + c4 + "</td></tr>"
        ' For example, headers A and B each appear on their own line, as <th>A</th> and
        ' <th>B</th>.
        txtend.Text = txtend.Text + Environment.NewLine + "</tbody></table>"
    End Sub


End Class
