Imports Xunit

Public Class PathTests

    ' Folds the snake as Cuber.CheckASnake does: InitPath, then WalkPath from the eight starts.
    Private Shared Function Folds(ByVal snake As Path, ByVal num As Integer) As Boolean
        ' Tries each of the eight start cells with coordinates 1 or 2 on every axis, stopping at
        ' the first that folds.
        For x As Integer = 1 To 2
            For y As Integer = 1 To 2
                For z As Integer = 1 To 2
                    ' AndAlso skips WalkPath when InitPath refuses the number, so a refused snake
                    ' never folds from any start.
                    If snake.InitPath(num) AndAlso snake.WalkPath(x, y, z, Path.UPDIR, 1) Then Return True
                Next
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub RegularAndPalindromicSnakesFold()
        Dim snake As New Path()
        Assert.True(Folds(snake, 11185531))
        Assert.False(snake.IsPalindrome())
        ' Folds re-runs InitPath, so the same Path object is reloaded with the new number before
        ' walking.
        Assert.True(Folds(snake, 11399018))
        Assert.True(snake.IsPalindrome())
    End Sub

    <Fact>
    Public Sub AllCornersPassesInitPathButDoesNotFold()
        Dim snake As New Path()
        Assert.True(snake.InitPath(33554431))
        ' Accepting the number in InitPath does not imply a fold; all eight walks fail.
        Assert.False(Folds(snake, 33554431))
    End Sub

    <Fact>
    Public Sub TwoStraightJointsInARowAreRefused()
        Assert.False(New Path().InitPath(0))
    End Sub

    <Fact>
    Public Sub OutputSnakeAppendsTheSnakeAsALine()
        Dim file As String = "C:\cubablesnakes.txt"
        ' Deleting first makes the appending OutputSnake leave only this test's line in the fixed
        ' file.
        IO.File.Delete(file)
        Dim snake As New Path()
        snake.InitPath(11185531)
        snake.OutputSnake()
        Assert.Equal("ESCSCSCSCSCSCSCCSCSCCCCSCCE" & vbCrLf, IO.File.ReadAllText(file))
        IO.File.Delete(file)
    End Sub

End Class
