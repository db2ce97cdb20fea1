''' <summary>
''' The calling program's part: opens the grading window on the data folder given as the first
''' argument, preselecting the coin type given as the optional second.
''' </summary>
Module Program
    Sub Main(ByVal Args() As String)
        Dim Grader As New DisplayGrade.DisplayGradeII
        Grader.MainDir = Args(0)
        If Args.Length > 1 Then Grader.StartType = Args(1)
        Application.Run(Grader)
    End Sub
End Module
