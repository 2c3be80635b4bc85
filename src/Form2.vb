''' <summary>
''' Builds a two-column HTML table, with one header row and one data row, from four text boxes on
''' each generate click. The first line assigns rather than appends, so earlier output is replaced.
''' The exit button ends the application.
''' </summary>
Public Class Form2

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        Application.Exit()
    End Sub

    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click
        Dim th1 As String = txt1.Text
        Dim th2 As String = txt2.Text
        Dim td1 As String = txtc1.Text
        Dim td2 As String = txtc2.Text

        txtend.Text = "<table><tbody><tr>" & Environment.NewLine & "<th>" & th1 & "</th>"
        txtend.Text &= Environment.NewLine & "<th>" & th2 & "</th></tr>"
        txtend.Text &= Environment.NewLine & "<tr><td>" & td1 & "</td>"
        txtend.Text &= Environment.NewLine & "<td>" & td2 & "</td></tr>"
        txtend.Text &= Environment.NewLine & "</tbody></table>"
    End Sub
End Class
