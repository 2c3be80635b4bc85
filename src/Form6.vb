''' <summary>
''' Builds an HTML table snippet from ten text boxes and writes it into txtend: five header cells in
''' the first row, five data cells in the second, each cell on its own line. A second button ends
''' the whole application.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Box text goes into the cells as typed, so any markup in it becomes part of the table, and an
    ''' empty box gives an empty cell.
    ''' </summary>
    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click
        Dim strh1, strh2, strh3, strh4, strh5 As String
        Dim strc1, strc2, strc3, strc4, strc5 As String

        strh1 = txt1.Text
        strh2 = txt2.Text
        strh3 = txt3.Text
        strh4 = txt4.Text
        strh5 = txt5.Text

        strc1 = txtc1.Text
        strc2 = txtc2.Text
        strc3 = txtc3.Text
        strc4 = txtc4.Text
        strc5 = txtc5.Text

        ' Assigning here, rather than appending, replaces any earlier output, so each click yields
        ' one fresh table.
        txtend.Text = "<table><tbody><tr>" & Environment.NewLine & "<th>" & strh1 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & strh2 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & strh3 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & strh4 & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & strh5 & "</th></tr>"

        txtend.Text = txtend.Text & Environment.NewLine & "<tr><td>" & strc1 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & strc2 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & strc3 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & strc4 & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & strc5 & "</td></tr>"

        txtend.Text = txtend.Text & Environment.NewLine & "</tbody></table>"
    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        ' Application.Exit closes every open form of the application, not only this one.
        Application.Exit()
    End Sub

End Class
