''' <summary>
''' A form that turns sixteen text boxes into a two-row HTML table when the generate button is
''' clicked, and ends the application from the exit button. The generate handler reads the eight
''' header boxes and eight cell boxes, then writes the finished markup into txtend so it can be
''' copied from there. Nothing is kept between clicks; each click rebuilds the table from what the
''' boxes hold at that moment.
''' </summary>
Public Class frmheader

    ''' <summary>
    ''' The click handlers below use controls that exist only after InitializeComponent has run
    ''' here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub cmdgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgen.Click
        'declare all the variables
        Dim txt1val, txt2val, txt3val, txt4val, txt5val, txt6val, txt7val, txt8val, txtc1val, txtc2val, txtc3val, txtc4val, txtc5val, txtc6val, txtc7val, txtc8val As String
        'Generate the strings from the text boxes
        txt1val = txt1.Text
        txt2val = txt2.Text
        txt3val = txt3.Text
        txt4val = txt4.Text
        txt5val = txt5.Text
        txt6val = txt6.Text
        txt7val = txt7.Text
        txt8val = txt8.Text
        txtc1val = txtc1.Text
        txtc2val = txtc2.Text
        txtc3val = txtc3.Text
        txtc4val = txtc4.Text
        txtc5val = txtc5.Text
        txtc6val = txtc6.Text
        txtc7val = txtc7.Text
        txtc8val = txtc8.Text

        'Put the table together in the textbox to be copied
        txtend.Text = "<table><tbody><tr>" & Environment.NewLine & "<th>" & txt1val & "</th>"
        ' The first assignment replaces whatever txtend held, so each click produces a fresh table
        ' rather than appending to the last one; every later line adds one tag on its own line.
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt2val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt3val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt4val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt5val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt6val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt7val & "</th>"
        txtend.Text = txtend.Text & Environment.NewLine & "<th>" & txt8val & "</th></tr>"
        ' Columns pair by position. For example, txt1 "Name" and txtc1 "Bob" give a Name heading
        ' above a Bob cell. An empty box still yields its element, such as "<td></td>", so the
        ' table always has eight columns.
        txtend.Text = txtend.Text & Environment.NewLine & "<tr><td>" & txtc1val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc2val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc3val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc4val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc5val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc6val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc7val & "</td>"
        txtend.Text = txtend.Text & Environment.NewLine & "<td>" & txtc8val & "</td></tr>"
        txtend.Text = txtend.Text & Environment.NewLine & "</tbody></table>"
    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        ' Application.Exit closes every open form, not just this one.
        Application.Exit()
    End Sub
End Class
