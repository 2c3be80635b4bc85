''' <summary>
''' Builds HTML table markup from six text boxes (three header cells, then one row of three data
''' cells) and writes it into txtend when cmdgen is clicked, while cmdexit ends the program.
''' </summary>
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click

        ' Ends the whole application and closes all of its forms, not just this one.
        Application.Exit()
    End Sub

    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click
        Dim strh1 As String
        Dim strh2 As String
        Dim strh3 As String
        Dim strc1 As String
        Dim strc2 As String
        Dim strc3 As String

        strh1 = txt1.Text
        strh2 = txt2.Text
        strh3 = txt3.Text

        strc1 = txtc1.Text
        strc2 = txtc2.Text
        strc3 = txtc3.Text

        ' Assigning rather than appending here makes each click replace the previous output, and
        ' the later lines build on txtend.Text so each cell starts on its own line.
        txtend.Text = "<table><tbody><tr>" + Environment.NewLine + "<th>" + strh1 + "</th>"
        txtend.Text = txtend.Text + Environment.NewLine + "<th>" + strh2 + "</th>"
        txtend.Text = txtend.Text + Environment.NewLine + "<th>" + strh3 + "</th></tr>"

        txtend.Text = txtend.Text + Environment.NewLine + "<tr><td>" + strc1 + "</td>"
        txtend.Text = txtend.Text + Environment.NewLine + "<td>" + strc2 + "</td>"
        txtend.Text = txtend.Text + Environment.NewLine + "<td>" + strc3 + "</td></tr>"

        txtend.Text = txtend.Text + Environment.NewLine + "</tbody></table>"


    End Sub
End Class
