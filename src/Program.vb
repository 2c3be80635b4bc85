Public Module Program

    Public Sub Main(ByVal args() As String)
        Application.Run(Builder(args))
    End Sub

    ''' <summary>
    ''' The builder for the column count in the first argument, 2 to 8; with no argument, or any
    ''' other, the eight-column builder frmheader.
    ''' </summary>
    Public Function Builder(ByVal args() As String) As Form
        If args.Length = 0 Then Return New frmheader
        Select Case args(0)
            Case "2" : Return New Form2
            Case "3" : Return New Form3
            Case "4" : Return New Form5
            Case "5" : Return New Form6
            Case "6" : Return New Form10
            Case "7" : Return New Form9
            Case Else : Return New frmheader
        End Select
    End Function

End Module
