''' <summary>
''' Tests the forms that Program.Builder returns, finding each control by name. For each count from
''' 2 to 8, it fills the header boxes txtN and the cell boxes txtcN, presses cmdgen twice and
''' compares txtend with one expected table. Other tests check that an empty or unknown argument
''' gives frmheader and that cmdexit disposes the form.
''' </summary>
Public Class BuilderTests

    ''' <summary>
    ''' The builder that the start picks for each column count: every box but the last cell box
    ''' filled, and Generate pressed twice, gives one table with an empty last cell.
    ''' </summary>
    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    <InlineData(7)>
    <InlineData(8)>
    Public Sub GenerateWritesEveryBoxIntoOneTable(ByVal columns As Integer)
        ' Count 8 has no case in Builder and falls to Case Else, so this run tests frmheader.
        Using form As Form = Program.Builder({columns.ToString()})
            ' PerformClick does nothing on a button that cannot be selected, so the form is shown
            ' first.
            form.Show()
            Dim heads As New List(Of String)
            Dim cells As New List(Of String)
            For i As Integer = 1 To columns
                heads.Add("head" & i)
                ' For 3 columns the cells are cell1, cell2 and an empty string, which must still
                ' produce an empty td.
                cells.Add(If(i = columns, "", "cell" & i))
                form.Controls("txt" & i).Text = heads(i - 1)
                form.Controls("txtc" & i).Text = cells(i - 1)
            Next
            Dim generate As Button = CType(form.Controls("cmdgen"), Button)
            generate.PerformClick()
            ' The second press must replace txtend rather than append a second table.
            generate.PerformClick()

            Dim nl As String = Environment.NewLine
            Assert.Equal("<table><tbody><tr>" & nl & "<th>" & String.Join("</th>" & nl & "<th>", heads) & "</th></tr>" &
                         nl & "<tr><td>" & String.Join("</td>" & nl & "<td>", cells) & "</td></tr>" &
                         nl & "</tbody></table>", form.Controls("txtend").Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutACountOpensTheEightColumnBuilder()
        Using form As Form = Program.Builder(New String() {})
            Assert.IsType(Of frmheader)(form)
        End Using
        ' The argument "9" is outside 2 to 7, so it also reaches Case Else.
        Using form As Form = Program.Builder({"9"})
            Assert.IsType(Of frmheader)(form)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheBuilder()
        Dim form As Form = Program.Builder({"3"})
        form.Show()
        CType(form.Controls("cmdexit"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
